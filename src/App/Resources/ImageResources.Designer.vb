Option Strict On
Option Explicit On


Namespace App.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module ImageResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("App.Resources.ImageResources", GetType(ImageResources).Assembly)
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

        Friend ReadOnly Property telsarex() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("telsarex", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property DevExpress_Data_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.Data.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_Printing_v14_1_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.Printing.v14.1.Core", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_Utils_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.Utils.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraBars_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraBars.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraEditors_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraEditors.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraGrid_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraGrid.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraLayout_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraLayout.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraRichEdit_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraRichEdit.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraTreeList_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraTreeList.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property DevExpress_XtraVerticalGrid_v14_1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress.XtraVerticalGrid.v14.1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property TalreVo() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("TalreVo", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property SolvaTro() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("SolvaTro", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property FXTrader() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("FXTrader", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property FXUpdate() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FXUpdate", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property Belverio() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Belverio", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property NDde() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NDde", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property Newtonsoft_Json() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Newtonsoft.Json", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property Orders() As String
            Get
                Return ResourceManager.GetString("Orders", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Reject() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Reject", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EvriLin() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("EvriLin", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property talverex() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("talverex", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Success() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Success", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Symbols() As String
            Get
                Return ResourceManager.GetString("Symbols", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
