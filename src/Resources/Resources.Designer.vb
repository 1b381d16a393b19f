Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication33.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property bomb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bomb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brick8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brick8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property expl1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expl1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property expl2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expl2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property expl3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expl3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property expl4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expl4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property run71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
