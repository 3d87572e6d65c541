Namespace My.Resources

    '''<summary>
    '''  The program's image resources (My\Resources.resx), looked up by name.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObreRo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Fendaren_Icon_Wizard_B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Icon_Wizard_B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Indicator_Yes() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Indicator_Yes", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Excel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Excel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Char_Cash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Char_Cash", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Default() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Default", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Generate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Generate", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Clear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Clear", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Add", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Search_S() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Search_S", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Company_Diamond() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Company_Diamond", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Download", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_New() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_New", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Refresh_S() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Refresh_S", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Edit_S() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Edit_S", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Delete_S() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Delete_S", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Excel_S() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Excel_S", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fendaren_Reverse() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fendaren_Reverse", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property List() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("List", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
