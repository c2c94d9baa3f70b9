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

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("UAS_Game_2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property bac4b61a_6edb_4dbd_9c82_254663ca51c5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bac4b61a_6edb_4dbd_9c82_254663ca51c5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property form_awal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("form_awal"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
