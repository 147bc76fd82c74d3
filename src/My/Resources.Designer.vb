Option Strict On
Option Explicit On

Namespace My.Resources

    'Sons et images de Resources.resx : des espaces réservés vides (un son muet, une image transparente).
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VelleZa.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Welcome() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Welcome", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logon() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logon", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logon2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logon2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logon_vocal() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logon_vocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logon_cloud() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logon_cloud", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property minimal() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("minimal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property logoff() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("logoff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logoff2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logoff2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logoff_vocal() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logoff_vocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logoff_cloud() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logoff_cloud", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property son_OK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("son_OK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property son_NON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("son_NON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
