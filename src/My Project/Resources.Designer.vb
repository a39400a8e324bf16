Namespace My.Resources

    '厳密に型指定されたリソース クラスです。ローカライズされた文字列などを検索します。
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property pc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pc"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MAIL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MAIL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property INTERNET00() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("INTERNET00"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
