''' <summary>
''' Builds a fixed catalogue of label layouts when an instance is created and hands them out by
''' name. The constructor fills the keyed Collection through CreateLabelDetails, and each entry is a
''' clsLabelDetail whose key is the same string as its title. Label then looks up an entry by that
''' key. Every catalogue dimension is multiplied by a scale factor before it is stored, so each
''' Rectangle and SizeF held here is already in screen-image units. Because the table is filled
''' during construction, callers can use Label straight away without any setup call.
''' </summary>
Public Class clsLabelDefinitions
    Inherits Labels
    ''' <summary>
    ''' Keyed by label name. The key passed to each Add is identical to the title given to its
    ''' clsLabelDetail, so Label(title) finds the matching entry. The field is public, so other code
    ''' can add or remove entries after construction.
    ''' </summary>
    Public LabelDefinitions As New Collection

    ''' <summary>
    ''' Populates the table at construction. A second call to CreateLabelDetails on the same
    ''' instance would try to add keys that already exist, and Collection.Add rejects those with an
    ''' exception.
    ''' </summary>
    Public Sub New()
        Call Me.CreateLabelDetails()
    End Sub

    ''' <summary>
    ''' Each Add passes, in order: the single label rectangle, how many such rectangles appear on
    ''' the label image, the title, the whole strip size, rows per page, labels per row and an image
    ''' index. Every dimension is a catalogue measurement scaled by AdjustVert.
    ''' </summary>
    Public Sub CreateLabelDetails()

        'Note: the label size as taken from the catalogue times 4 equals the screen image size
        Dim AdjustVert As Short = 4

        ' With AdjustVert 4, the 21 x 8 label becomes an 84 x 32 rectangle and the 218 x 11 strip
        ' becomes 872 x 44. With 20 rows of 6, the page holds 120 labels.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 21 * AdjustVert, 8 * AdjustVert), 6, "AlphaSnap12PortPanel", New SizeF(218 * AdjustVert, 11 * AdjustVert), 20, 6, 0), "AlphaSnap12PortPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 21 * AdjustVert, 8 * AdjustVert), 8, "AlphaSnap16PortPanel", New SizeF(218 * AdjustVert, 11 * AdjustVert), 18, 8, 1), "AlphaSnap16PortPanel")
        ' CInt rounds fractional sizes to the nearest whole number, with halves going to even.
        ' Here 14.75 x 4 gives 59, and 6.2 x 4 = 24.8 becomes 25.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(14.75 * AdjustVert), CInt(6.2 * AdjustVert)), 12, "AlphaSnap24PortPanel", New SizeF(213.5 * AdjustVert, 9.3 * AdjustVert), 20, 12, 2), "AlphaSnap24PortPanel")
        ' Here 15.5 x 4 gives 62 as a Double. No CInt is written, so it is converted to Integer
        ' implicitly for the Rectangle, and the result is exact because the product is whole.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 15.5 * AdjustVert, 7 * AdjustVert), 4, "GlobalPanel", New SizeF(62 * AdjustVert, 8 * AdjustVert), 24, 16, 3), "GlobalPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 62 * AdjustVert, 7 * AdjustVert), 4, "GlobalPanelSingle", New SizeF(62 * AdjustVert, 8 * AdjustVert), 24, 4, 33), "GlobalPanelSingle")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 62 * AdjustVert, 5 * AdjustVert), 4, "GlobalPanelbottom", New SizeF(62 * AdjustVert, 5.5 * AdjustVert), 24, 4, 37), "GlobalPanelbottom")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 15.5 * AdjustVert, 5 * AdjustVert), 4, "GlobalPanelbottomPorts", New SizeF(62 * AdjustVert, 5.5 * AdjustVert), 24, 16, 38), "GlobalPanelbottomPorts")

        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 16 * AdjustVert, 8 * AdjustVert), 8, "LanSlidePanel", New SizeF(190 * AdjustVert, 11 * AdjustVert), 16, 8, 4), "LanSlidePanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(16.36 * AdjustVert), CInt(8.1 * AdjustVert)), 12, "UnshieldedECOPanel", New SizeF(220 * AdjustVert, 8.1 * AdjustVert), 20, 12, 5), "UnshieldedECOPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(16.36 * AdjustVert), CInt(8.1 * AdjustVert)), 12, "ShieldedECOPanel", New SizeF(220 * AdjustVert, 8.1 * AdjustVert), 20, 12, 6), "ShieldedECOPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15 * AdjustVert), 7 * AdjustVert), 6, "ShieldedKeystonePanel", New SizeF(103.75 * AdjustVert, 7 * AdjustVert), 25, 12, 7), "ShieldedKeystonePanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.1 * AdjustVert), 8 * AdjustVert), 12, "MegabandPanel", New SizeF(197 * AdjustVert, 8 * AdjustVert), 20, 12, 8), "MegabandPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.87 * AdjustVert), CInt(8 * AdjustVert)), 12, "UnshieldedC6ECOPanel", New SizeF(214 * AdjustVert, 8 * AdjustVert), 20, 12, 42), "UnshieldedC6ECOPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.87 * AdjustVert), CInt(8 * AdjustVert)), 12, "ShieldedC6ECOPanel", New SizeF(214 * AdjustVert, 8 * AdjustVert), 20, 12, 43), "ShieldedC6ECOPanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.5 * AdjustVert), CInt(6.8 * AdjustVert)), 8, "IDPanel", New SizeF(137.3 * AdjustVert, 6.8 * AdjustVert), 25, 8, 39), "IDPanel")

        ' Most outlet entries have a count of 1, so the label rectangle and the strip describe the
        ' same single label. For example, 19.5 x 11 scales to 78 x 44 for both.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(19.5 * AdjustVert), 11 * AdjustVert), 1, "AlphaSnapOutlet", New SizeF(CSng(19.5 * AdjustVert), 11 * AdjustVert), 17, 14, 9), "AlphaSnapOutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 18 * AdjustVert, CInt(9.5 * AdjustVert)), 1, "MegabandOutlet", New SizeF(CSng(19.5 * AdjustVert), 11 * AdjustVert), 17, 14, 10), "MegabandOutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.5 * AdjustVert), CInt(7 * AdjustVert)), 3, "TripleOutlet", New SizeF(CSng(46.5 * AdjustVert), 8 * AdjustVert), 22, 15, 11), "TripleOutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(19.5 * AdjustVert), 11 * AdjustVert), 1, "EasyClipOutlet", New SizeF(CSng(19.5 * AdjustVert), 11 * AdjustVert), 17, 14, 12), "EasyClipOutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(19.5 * AdjustVert), 11 * AdjustVert), 1, "WindowsillOutlet", New SizeF(CSng(19.5 * AdjustVert), 11 * AdjustVert), 17, 14, 13), "WindowsillOutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.65 * AdjustVert), CInt(10.5 * AdjustVert)), 2, "TwinLegrandOutlet", New SizeF(CSng(37.3 * AdjustVert), CSng(10.5 * AdjustVert)), 18, 14, 14), "TwinLegrandOutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(19.5 * AdjustVert), 11 * AdjustVert), 1, "Vertical6COutlet", New SizeF(CSng(19.5 * AdjustVert), 11 * AdjustVert), 17, 14, 15), "Vertical6COutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 15 * AdjustVert, 6 * AdjustVert), 1, "Angled6COutlet", New SizeF(CSng(15 * AdjustVert), CSng(6 * AdjustVert)), 25, 18, 16), "Angled6COutlet")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 49 * AdjustVert, 10 * AdjustVert), 1, "RapidNetPodOutlet", New SizeF(CSng(49 * AdjustVert), CSng(10 * AdjustVert)), 19, 4, 17), "RapidNetPodOutlet")

        ' RapidNet panels come as a ports layout with many small labels (6 of 62 x 28 here) and a
        ' Single layout whose one label spans the full strip width. The Single layout's 98 x 7
        ' becomes 392 x 28 after scaling.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.5 * AdjustVert), 7 * AdjustVert), 6, "RapidNetPanelPorts", New SizeF(CSng(98 * AdjustVert), CSng(7 * AdjustVert)), 25, 12, 18), "RapidNetPanelPorts")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 98 * AdjustVert, 7 * AdjustVert), 1, "RapidNetPanelSingle", New SizeF(CSng(98 * AdjustVert), CSng(7 * AdjustVert)), 25, 2, 19), "RapidNetPanelSingle")

        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.5 * AdjustVert), 7 * AdjustVert), 6, "RapidNetFloorBox", New SizeF(CSng(98 * AdjustVert), CSng(7 * AdjustVert)), 25, 12, 36), "RapidNetFloorBox")

        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.5 * AdjustVert), CInt(7 * AdjustVert)), 8, "RapidNetPanelPortsFourWay", New SizeF(CSng(137.5 * AdjustVert), 7 * AdjustVert), 25, 8, 40), "RapidNetPanelPortsFourWay")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(62 * AdjustVert), CInt(7 * AdjustVert)), 2, "RapidNetPanelSingleFourWay", New SizeF(CSng(137.5 * AdjustVert), 7 * AdjustVert), 25, 2, 41), "RapidNetPanelSingleFourWay")

        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.75 * AdjustVert), CInt(3.5 * AdjustVert)), 12, "RapidNet12WayPanelPorts", New SizeF(CSng(98.5 * AdjustVert), 7 * AdjustVert), 25, 24, 44), "RapidNet12WayPanelPorts")

        ' The Rectangle has no CInt here, so 12.7 x 4 = 50.8 is rounded to 51 by the implicit
        ' conversion. The SizeF keeps 50.8 as a Single.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 25 * AdjustVert, 12.7 * AdjustVert), 1, "CableLabelCable", New SizeF(25 * AdjustVert, 12.7 * AdjustVert), 7, 7, 20), "CableLabelCable")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(12.4 * AdjustVert), CInt(12.7 * AdjustVert)), 1, "CableLabelNarrow", New SizeF(12.4 * AdjustVert, 12.7 * AdjustVert), 7, 15, 21), "CableLabelNarrow")

        ' The fibre panel entries share a 207 x 8.1 strip, which becomes 828 x 32.4 after scaling,
        ' with the rectangle height rounded to 32. They all use 12 labels per row in 20 rows.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 16 * AdjustVert, CInt(8.1 * AdjustVert)), 12, "STFibrePanel", New SizeF(207 * AdjustVert, CSng(8.1 * AdjustVert)), 20, 12, 22), "STFibrePanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 16 * AdjustVert, CInt(8.1 * AdjustVert)), 12, "SCDuplexFibrePanel", New SizeF(207 * AdjustVert, CSng(8.1 * AdjustVert)), 20, 12, 22), "SCDuplexFibrePanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.75 * AdjustVert), CInt(8.1 * AdjustVert)), 12, "SCSimplexFibrePanel", New SizeF(207 * AdjustVert, CSng(8.1 * AdjustVert)), 20, 12, 23), "SCSimplexFibrePanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 16 * AdjustVert, CInt(8.1 * AdjustVert)), 12, "MTRJFibrePanel", New SizeF(207 * AdjustVert, CSng(8.1 * AdjustVert)), 20, 12, 24), "MTRJFibrePanel")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 16 * AdjustVert, CInt(8.1 * AdjustVert)), 12, "LCFibrePanel", New SizeF(207 * AdjustVert, CSng(8.1 * AdjustVert)), 20, 12, 25), "LCFibrePanel")

        ' Sub-floor box entries hold 2 wide labels per image. The 16 and 24 variants widen the
        ' rectangle to 200, which is 800 after scaling, and fit 2 per row instead of 4.
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 100 * AdjustVert, 7 * AdjustVert), 2, "SubFloorBox8Misc", New SizeF(107 * AdjustVert, CSng(17.75 * AdjustVert)), 10, 4, 26), "SubFloorBox8Misc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 100 * AdjustVert, 7 * AdjustVert), 2, "SubFloorBox12Misc", New SizeF(107 * AdjustVert, CSng(17.75 * AdjustVert)), 10, 4, 27), "SubFloorBox12Misc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 200 * AdjustVert, 7 * AdjustVert), 2, "SubFloorBox16Misc", New SizeF(207 * AdjustVert, CSng(17.75 * AdjustVert)), 10, 2, 28), "SubFloorBox16Misc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 200 * AdjustVert, 7 * AdjustVert), 2, "SubFloorBox24Misc", New SizeF(207 * AdjustVert, CSng(17.75 * AdjustVert)), 10, 2, 29), "SubFloorBox24Misc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 20 * AdjustVert, 7 * AdjustVert), 3, "LanLock3WayMisc", New SizeF(CSng(60 * AdjustVert), CSng(9 * AdjustVert)), 22, 12, 30), "LanLock3WayMisc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, 20 * AdjustVert, 7 * AdjustVert), 6, "LanLock6WayMisc", New SizeF(CSng(120 * AdjustVert), CSng(9 * AdjustVert)), 22, 12, 31), "LanLock6WayMisc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(19.5 * AdjustVert), 11 * AdjustVert), 1, "InterLockMisc", New SizeF(CSng(19.5 * AdjustVert), 11 * AdjustVert), 17, 14, 32), "InterLockMisc")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(15.5 * AdjustVert), 7 * AdjustVert), 4, "SwingFrame", New SizeF(62 * AdjustVert, 8 * AdjustVert), 24, 16, 34), "SwingFrame")
        LabelDefinitions.Add(New clsLabelDetail(New Rectangle(0, 0, CInt(62 * AdjustVert), 7 * AdjustVert), 4, "SwingFrameSingle", New SizeF(62 * AdjustVert, 8 * AdjustVert), 24, 4, 35), "SwingFrameSingle")
    End Sub

    ''' <summary>
    ''' Returns the definition stored under strLabelName. Collection.Item raises an
    ''' ArgumentException for a name that was never added, so callers must pass one of the titles
    ''' registered in CreateLabelDetails.
    ''' </summary>
    Public Function Label(ByVal strLabelName As String) As clsLabelDetail
        Return CType(LabelDefinitions.Item(strLabelName), clsLabelDetail)
    End Function
End Class
