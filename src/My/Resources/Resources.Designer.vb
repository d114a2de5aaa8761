Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DominoConverter.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _Next() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Next", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Domino() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Domino", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Download_From_Harddisk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Download-From-Harddisk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HR_SMS_Molba() As String
            Get
                Return ResourceManager.GetString("HR_SMS_Molba", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HR_SMS_Odbitak_Kreditne_Kartice() As String
            Get
                Return ResourceManager.GetString("HR_SMS_Odbitak_Kreditne_Kartice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HR_SMS_Potvrda_Uplate() As String
            Get
                Return ResourceManager.GetString("HR_SMS_Potvrda_Uplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MK_SMS_Molba() As String
            Get
                Return ResourceManager.GetString("MK_SMS_Molba", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MK_SMS_Odbitak_Kreditne_Kartice() As String
            Get
                Return ResourceManager.GetString("MK_SMS_Odbitak_Kreditne_Kartice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MK_SMS_Potvrda_Uplate() As String
            Get
                Return ResourceManager.GetString("MK_SMS_Potvrda_Uplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property phone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Potvrda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Potvrda", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property regos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property regos_not_verified() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regos_not_verified", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property regos_verified() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regos_verified", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Search16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SL_SMS_Molba() As String
            Get
                Return ResourceManager.GetString("SL_SMS_Molba", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SL_SMS_Odbitak_Kreditne_Kartice() As String
            Get
                Return ResourceManager.GetString("SL_SMS_Odbitak_Kreditne_Kartice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SL_SMS_Potvrda_Uplate() As String
            Get
                Return ResourceManager.GetString("SL_SMS_Potvrda_Uplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sms", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sms_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sms_128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sms_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sms_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SR_SMS_Molba() As String
            Get
                Return ResourceManager.GetString("SR_SMS_Molba", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SR_SMS_Odbitak_Kreditne_Kartice() As String
            Get
                Return ResourceManager.GetString("SR_SMS_Odbitak_Kreditne_Kartice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SR_SMS_Potvrda_Uplate() As String
            Get
                Return ResourceManager.GetString("SR_SMS_Potvrda_Uplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Start_32() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Start_32", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Start16() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Start16", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
