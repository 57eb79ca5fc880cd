Option Strict Off
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GARVEBEX.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property AboutPic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AboutPic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Alert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Alert", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Arrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arrow", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BarBGflat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BarBGflat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BarBGraised() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BarBGraised", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BluBox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BluBox", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DlgBG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DlgBG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ExeIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ExeIcon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property FrmBG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FrmBG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MMBegin() As String
            Get
                Return ResourceManager.GetString("MMBegin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MMCell() As String
            Get
                Return ResourceManager.GetString("MMCell", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MMEndCell() As String
            Get
                Return ResourceManager.GetString("MMEndCell", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MMLastCell() As String
            Get
                Return ResourceManager.GetString("MMLastCell", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MMNewRow() As String
            Get
                Return ResourceManager.GetString("MMNewRow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Star", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StarSM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("StarSM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WhtBox() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WhtBox", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
