' Declares two enumerations nested in frmMain. Toolbar names eight toolbar entries, and LabelTypes
' gives each kind of label a fixed integer code that other code can look up by.
Imports System.Drawing.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Members have no explicit values, so they count from 0 in declaration order: NewLabel is 0
    ''' and FontLabel is 7. Inserting or reordering a member shifts every later value.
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
        ''' Codes start at 1, so a LabelTypes variable left at its default of 0 matches no member.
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
        ''' <summary>
        ''' Codes run without gaps from 1 to 49, so the next free code is 50.
        ''' </summary>
        RapidNet12WayPanelPorts = 49
    End Enum
End Class
