Option Strict On
Option Explicit On


Namespace My.Resources
    
    'A strongly-typed resource module, for looking up the pictures and the sound in src/Resources.
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this module.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DwarfFortressInst.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property car1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car1")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property car2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car2")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property car3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car3")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property car4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("car4")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property insticon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("insticon")
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property torvotrasYOUWIN_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("torvotrasYOUWIN_6")
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game1")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game2")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game3")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game4")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game5")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game6")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game7")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game8")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property walpaper_game9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walpaper_game9")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
