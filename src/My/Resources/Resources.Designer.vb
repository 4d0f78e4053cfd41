Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FENLALOR.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property a103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property a134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a134", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property a144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property a197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a197", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property a98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alterar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alterar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property anteriorm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("anteriorm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B1B2B3B4B5B6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B1B2B3B4B5B6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B30aB11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B30aB11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B36ateB49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B36ateB49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B40B39B38B55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B40B39B38B55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B54B53B52B51B50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B54B53B52B51B50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B57B58B59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B57B58B59", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property b66B65B64B63B62B61B60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b66B65B64B63B62B61B60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B7B8B9B10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B7B8B9B10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bold() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bold", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property book_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("book_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property books() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("books", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BP10BP11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BP10BP11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp12bp13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp12bp13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BP14ateBP21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BP14ateBP21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp1atebp6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp1atebp6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp6atebp9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp6atebp9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bp9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bp9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bpmeridiano() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bpmeridiano", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branco", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C2C3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C2C3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C4C5C6C7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C4C5C6C7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property C9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cabecaM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cabecaM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CENTRO_DA_LINGUA_VERMELHO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CENTRO DA LINGUA VERMELHO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clock_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clock_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clockk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clockk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property coffee_mug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coffee_mug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property comment_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comment_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property contitucionalTIPO1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("contitucionalTIPO1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property contitucionalTIPO2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("contitucionalTIPO2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property contitucionalTIPO3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("contitucionalTIPO3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property contitucionalTIPO4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("contitucionalTIPO4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cross_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cross_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dedos1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dedos1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dedos2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dedos2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMAROMOR9R10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMAROMOR9R10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOB1B2B3B4B5B6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOB1B2B3B4B5B6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoB30aB11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoB30aB11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOB36ateB49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOB36ateB49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOB40B39B38B55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOB40B39B38B55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOB54B53B52B51B50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOB54B53B52B51B50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoB57B58B59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoB57B58B59", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomob66B65B64B63B62B61B60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomob66B65B64B63B62B61B60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOB67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOB67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOB7B8B9B10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOB7B8B9B10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoBP10BP11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoBP10BP11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomobp12bp13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomobp12bp13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoBP14ateBP21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoBP14ateBP21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DermatomoBP1atebp6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DermatomoBP1atebp6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dermatomobp6atebp9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dermatomobp6atebp9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOC2C3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOC2C3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOC4C5C6C7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOC4C5C6C7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOC8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOC8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOC9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOC9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOE13AOE30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOE13AOE30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoE1ateE8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoE1ateE8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOE34E33E32E31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOE34E33E32E31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOE40E39E38E37E36E35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOE40E39E38E37E36E35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOE45E44E43E42E41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOE45E44E43E42E41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoE9E10E11E12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoE9E10E11E12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOF10F11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOF10F11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOF13F14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOF13F14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOF1F2F3F4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOF1F2F3F4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoF5F6F7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoF5F6F7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOF8F9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOF8F9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOID17ID18ID19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOID17ID18ID19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOID1ateID6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOID1ateID6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoID7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoID7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOID8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOID8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOID9AOID16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOID9AOID16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoIG13IG14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoIG13IG14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOig15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOig15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOIG16IG17IG18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOIG16IG17IG18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoIG1IG2IG3IG4IG5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoIG1IG2IG3IG4IG5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOIG20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOIG20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOIG6IG7IG8IG9IG10IG11IG12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOIG6IG7IG8IG9IG10IG11IG12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOP10P11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOP10P11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOP1P2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOP1P2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOP3P4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOP3P4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOP5P6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOP5P6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOP7P8P9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOP7P8P9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOPC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOPC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOPC2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOPC2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOPC3PC4PC5PC6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOPC3PC4PC5PC6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoPC7PC8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoPC7PC8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOPC9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOPC9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOR1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOR1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoR11ateR27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoR11ateR27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOR2AOR8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOR2AOR8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOTA10ateTA14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOTA10ateTA14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOTA15TA16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOTA15TA16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOTA17aoTA23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOTA17aoTA23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoTA1TA2TA3TA4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoTA1TA2TA3TA4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOTA5TA6TA7TA8TA9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOTA5TA6TA7TA8TA9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVB18ateVB20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVB18ateVB20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVB1ateVB7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVB1ateVB7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVB21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVB21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVB22ateVB29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVB22ateVB29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVB30ateVB33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVB30ateVB33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVB34ateVB39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVB34ateVB39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVB44ateVB40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVB44ateVB40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVB8ateVB17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVB8ateVB17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVC22VC23VC24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVC22VC23VC24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVC2ateVC22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVC2ateVC22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVG17ateVG20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVG17ateVG20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DERMATOMOVG1ateVG16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DERMATOMOVG1ateVG16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dermatomoVG21AOVG27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dermatomoVG21AOVG27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property display() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("display", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property display2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("display2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_add() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_add", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_delete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_edit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property E13ateE30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E13ateE30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property E1ateE8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E1ateE8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property E34E33E32E31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E34E33E32E31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property E40E39E38E37E36E35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E40E39E38E37E36E35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property E45E44E43E42E41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E45E44E43E42E41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property E9E10E11E12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E9E10E11E12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F10F11F12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F10F11F12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F13F14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F13F14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F1F2F3F4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1F2F3F4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F5F6F7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F5F6F7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F8F9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F8F9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property face() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("face", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property facepequena() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facepequena", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_add() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_add", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_remove() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_remove", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fileedit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fileedit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ID17ID18ID19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID17ID18ID19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ID1ateID6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID1ateID6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ID7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ID8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ID9ateID16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID9ateID16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IG13IG14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IG13IG14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ig15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ig15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IG16IG17IG18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IG16IG17IG18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IG1IG2IG3IG4IG5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IG1IG2IG3IG4IG5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IG20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IG20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property IG6IG7IG8IG9IG10IG11IG12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IG6IG7IG8IG9IG10IG11IG12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image0031() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image0031", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image0041() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image0041", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image017", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property image019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image019", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Image201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Image219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Image228", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Image245", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iris_chinesa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iris chinesa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iris_chinesa2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iris chinesa2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iris_mtc2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iris mtc2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property l26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("l26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property l27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("l27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property l37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("l37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property l7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("l7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LINGUA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LINGUA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lingua2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lingua2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LOGOaicb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGOaicb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mb60AO67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mb60AO67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mig15AO18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mig15AO18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mr2AO10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mr2AO10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvb1AO20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvb1AO20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvb31AO37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvb31AO37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvb38AO44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvb38AO44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvg15AO20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvg15AO20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvg19AO24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvg19AO24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvg1AO14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvg1AO14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mvg25AO27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mvg25AO27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property novo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("novo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P10P11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P10P11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P1P2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P1P2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P3P4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P3P4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property p5p6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("p5p6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P6P7P8P9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P6P7P8P9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PALIDA_E_SECA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PALIDA E SECA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property palidaumida5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("palidaumida5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property paper_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paper_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property paper_content_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paper_content_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property paper_content_481() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paper_content_481", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property paper_content_pencil_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paper_content_pencil_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PC2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PC2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pc3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pc3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PC4PC5PC6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PC4PC5PC6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PC7PC8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PC7PC8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PC9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PC9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_024() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_024", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_032", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_038() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_038", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_040", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_042() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_042", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_052() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_052", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_061() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_061", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_072() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_072", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_074() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_074", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_081() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_081", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_094() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_094", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_095() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_095", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_133", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_138", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_139", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_147", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_154", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_155", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_157", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_167", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_169", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_171", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_223", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PDVD_231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PDVD_231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property posteriorM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("posteriorM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property quatroelementostipo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quatroelementostipo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property quatroelementostipo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quatroelementostipo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property quatroelementostipo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quatroelementostipo3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property quatroelementostipo4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quatroelementostipo4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property R1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property R11ateR27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R11ateR27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property R2AOR8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R2AOR8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property R9R10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("R9R10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SABURRA_CINZA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SABURRA CINZA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property saida() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("saida", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property saida1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("saida1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sair() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property salvar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("salvar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TA10ateTA14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TA10ateTA14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TA15TA16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TA15TA16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TA17aoTA23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TA17aoTA23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TA1TA2TA3TA4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TA1TA2TA3TA4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TA5TA6TA7TA8TA9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TA5TA6TA7TA8TA9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_add_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_add_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_delete_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_delete_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB18ateVB20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB18ateVB20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB1ateVB7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB1ateVB7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB22ateVB29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB22ateVB29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB30ateVB33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB30ateVB33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB34ateVB39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB34ateVB39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB44ateVB40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB44ateVB40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VB8ateVB17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VB8ateVB17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VC22VC23VC24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC22VC23VC24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VC2ateVC22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC2ateVC22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VG17ateVG20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VG17ateVG20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VG1ateVG16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VG1ateVG16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VG21AOVG27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VG21AOVG27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
