Namespace My.Resources

    ' The images that the forms' designers name; each is a blank placeholder in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GymSystem.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property button_add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_add", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_addtobasket() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_addtobasket", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_cancel3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_cancel3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_login_timein() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_login_timein", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_newcustomer1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_newcustomer1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_print", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_timeout_logout() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_timeout_logout", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_update() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_update", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Final_CyneNexGym_BG_3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Final_CyneNexGym_BG_3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Final_CyneNexGym_BG_31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Final_CyneNexGym_BG_31", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Final_QuavaDor_BG_3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Final_QuavaDor_BG_3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property payment() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("payment", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
