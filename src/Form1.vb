Imports System.Drawing.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values follow declaration order from 0 to 7, so inserting a member renumbers every member
    ''' after it.
    ''' </summary>
    Public Enum Toolbar
        NewLabel
        OpenLabel
        SaveLabel
        PrintLabel
        PrintPreviewLabel
        ForeGroundColourLabel
        BackGroundColourLabel
        FontLabel
    End Enum

    'all of this is just lookup stuff so pass me the labal type enum and get me back all the info i need

    Public Enum LabelTypes
        ''' <summary>
        ''' Numbered explicitly from 1 with no 0 member, so an unset LabelTypes variable holds 0 and
        ''' matches no type. New types should take the next free number so existing values keep
        ''' their meaning.
        ''' </summary>
        AlphaSnap12PortPanel = 1
        AlphaSnap16PortPanel = 2
        AlphaSnap24PortPanel = 3
        GlobalPanel = 4
        LanSlidePanel = 5
        UnshieldedECOPanel = 6
        ShieldedECOPanel = 7
        RapidNetPanelPorts = 8
        AlphaSnapOutlet = 9
        MegabandOutlet = 10
        TripleOutlet = 11
        EasyClipOutlet = 12
        WindowsillOutlet = 13
        TwinLegrandOutlet = 14
        RapidNetPodOutlet = 15
        CableLabelCable = 16
        ShieldedKeystonePanel = 17
        VoicePanel = 18
        OneU48PortPanel = 19
        STFibrePanel = 20
        SCDuplexFibrePanel = 21
        SCSimplexFibrePanel = 22
        MTRJFibrePanel = 23
        LCFibrePanel = 24
        MegabandPanel = 25
        Vertical6COutlet = 26
        Angled6COutlet = 27
        RapidNetLabelCable = 28
        SubFloorBox8Misc = 29
        SubFloorBox12Misc = 30
        SubFloorBox16Misc = 31
        SubFloorBox24Misc = 32
        LanLock3WayMisc = 33
        LanLock6WayMisc = 34
        InterLockMisc = 35
        SwingFrame = 36
        RapidNetPanelSingle = 37
        CableLabelNarrow = 38
        GlobalPanelSingle = 39
        SwingFrameSingle = 40
        RapidNetFloorBox = 41
        GlobalPanelBottom = 42
        GlobalPanelBottomPorts = 43
        IDPanel = 44
        RapidNetPanelPortsFourWay = 45
        RapidNetPanelSingleFourWay = 46
        UnshieldedC6ECOPanel = 47
        ShieldedC6ECOPanel = 48
        RapidNet12WayPanelPorts = 49
    End Enum
End Class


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
