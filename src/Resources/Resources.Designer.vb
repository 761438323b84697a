Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AutoSongOne.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property a() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("a", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property c() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("c", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property c1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("c1", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property d() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("d", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property dummy() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("dummy", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property e() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("e", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property f() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("f", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property farbverlauf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("farbverlauf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property farbverlauf2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("farbverlauf2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property farbverlauf3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("farbverlauf3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property g() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("g", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '</summary>
        Friend ReadOnly Property h() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("h", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
