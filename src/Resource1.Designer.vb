Namespace My.Resources
''' <summary>
''' Typed access to the images and icon in the Resource1 resource file. This code is generated from
''' that file, so hand edits are lost when it is regenerated.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Class Resource1

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
        MyBase.New()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Created on first use and reused afterwards. The base name must match the embedded
            ' resource "Alpha_Labels.Resource1", or every lookup below fails.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Alpha_Labels.Resource1", GetType(Resource1).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Nothing unless set. With Nothing, lookups use the current thread's UI culture.
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property _Exit() As System.Drawing.Bitmap
        Get
            ' GetObject returns Nothing for a name that is not in the file, and the cast then
            ' passes Nothing on rather than throwing.
            Dim obj As Object = ResourceManager.GetObject("_Exit", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property _Exit1() As System.Drawing.Icon
        Get
            ' Loaded as an Icon, unlike the other entries, which are bitmaps. A resource of
            ' another type under this name makes the cast throw.
            Dim obj As Object = ResourceManager.GetObject("_Exit1", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend Shared ReadOnly Property background() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("background", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property bold() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bold", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Font() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Font", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Foreground() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Foreground", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property italic() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("italic", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Open() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Open", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Print_Preview() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Print_Preview", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Printer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Printer", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property Save() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Save", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property underline() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("underline", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

End Class
End Namespace
