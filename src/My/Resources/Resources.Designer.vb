Option Strict On
Option Explicit On

Namespace My.Resources

    ' The art is missing: every image names the blank placeholder Blank.png.
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ALVONIX.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property TLight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLight2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLight2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLightGreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLightGreen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLightGreen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLightGreen2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLightRed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLightRed", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLightRed2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLightRed2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLightOrange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLightOrange", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TLightOrange2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TLightOrange2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonTLight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonTLight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonTLight1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonTLight1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonTLight2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonTLight2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonTLight3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonTLight3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonTLight4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonTLight4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonDMA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonDMA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonDMA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonDMA1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutomatonDMA2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutomatonDMA2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Road() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Road", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Truck2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Truck2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
