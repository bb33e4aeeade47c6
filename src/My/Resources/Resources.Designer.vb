Option Strict On
Option Explicit On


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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GINFO2010.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _16_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16-back", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16_cancel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16-cancel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16_delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16-delete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16_delete_all() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16-delete-all", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16_edit_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16-edit-1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16_insert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16-insert", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22_delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22-delete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22_insert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22-insert", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22_zurück() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22-zurück", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22_zurück1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22-zurück1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _24_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("24-back", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property back_22_ws() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back-22-ws", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property back_22_ws1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back-22-ws1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_ALL_delete_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_ALL-delete 22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_back_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_back-22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_back_221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_back-221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_BACK_WEISS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-BACK-WEISS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_BACK_WEISS1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-BACK-WEISS1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_delete_red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_delete_red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_DELETE_WEISS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-DELETE-WEISS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_DELETE_WEISS_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-DELETE-WEISS-22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_DELETE_WEISS_221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-DELETE-WEISS-221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_DELETE_WEISS_222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-DELETE-WEISS-222", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-162", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-241", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_ALL_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-ALL-22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_DELTE_ALL_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-DELTE-ALL-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_edit_22_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_edit-22-1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_EDIT_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-EDIT-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_EDIT_241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-EDIT-241", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_edit22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_edit22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_insert_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_insert-22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_insert_221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_insert-221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_insert_222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_insert-222", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_insert_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_insert-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_INSERT_WEISS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button-INSERT-WEISS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_INSERT3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-INSERT3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BUTTON_ZURÜCK_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BUTTON-ZURÜCK-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property compass_alt_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("compass_alt-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property compass_alt_32_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("compass_alt-32-32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contacts_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("contacts-24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contacts_32_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("contacts-32-32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_22_ws() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-22-ws", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fische() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fische", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jungfrau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jungfrau", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property krebs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("krebs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loewe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loewe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lupe24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lupe24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property safari_32_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("safari-32-32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property schuetze() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schuetze", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property skorpion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("skorpion", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property steinbock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("steinbock", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stier() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stier", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property waage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("waage", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wassermann() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wassermann", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property widder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("widder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zwilling() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zwilling", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
