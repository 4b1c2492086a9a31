Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Strings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ALVONIX.Strings", GetType(Strings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property drwStrBuses() As String
            Get
                Return ResourceManager.GetString("drwStrBuses", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dudAddressError() As String
            Get
                Return ResourceManager.GetString("dudAddressError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dudLengthError() As String
            Get
                Return ResourceManager.GetString("dudLengthError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblOPAddressText() As String
            Get
                Return ResourceManager.GetString("lblOPAddressText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblOPControlText() As String
            Get
                Return ResourceManager.GetString("lblOPControlText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblOPLengthText() As String
            Get
                Return ResourceManager.GetString("lblOPLengthText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property txtStatusError() As String
            Get
                Return ResourceManager.GetString("txtStatusError", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
