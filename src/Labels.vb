' Holds one list of label strings that every instance shares, and fills that list with numbered
' patterns. Instance members read, add, insert, remove and clear entries in the shared list. The
' Shared GenerateLabels overloads clear the list and rebuild it from a number range, which can be
' combined with a constant prefix, delimiters and a second sequence of digits, letters or a V/D
' pair. Shared font and colour settings are kept beside the list. GenerateFreeTextLabels echoes
' the current list to debug output. Because the constructor appends to the shared list, each new
' instance adds 24 more entries unless Clear or a GenerateLabels call runs first.
Imports System.Drawing.Printing
Imports System.Collections

Public Class Labels
    ''' <summary>
    ''' Shared, so setting Name through any instance changes the value every instance returns.
    ''' </summary>
    Private Shared _LabelName As String
    ''' <summary>
    ''' Shared ArrayList of Strings that backs every instance member and every GenerateLabels
    ''' overload, so all of them see and change the same labels.
    ''' </summary>
    Private Shared _Labels As New ArrayList()
    'default values for font and colours
    Private Shared _myFont As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
    Private Shared _Colour As Color = Color.Black
    Private Shared _BGColour As Color = Color.White
    ''' <summary>
    ''' Starts out equal to Colour, so even-numbered text looks the same as the rest until this is
    ''' set.
    ''' </summary>
    Private Shared _EvenColour As Color = Color.Black
    '******


    'array of text to print on label
    Default Public Property Item(ByVal Index As Integer) As String
        Get
            ' Index must be from 0 to TotalLabels - 1, here and in Set, or ArrayList throws
            ' ArgumentOutOfRangeException.
            Return CStr(_Labels(Index))
        End Get
        Set(ByVal Value As String)
            _Labels(Index) = Value
        End Set
    End Property
    'name of label type
    Public Property Name() As String
        Get
            Return _LabelName
        End Get
        Set(ByVal Value As String)
            _LabelName = Value
        End Set
    End Property
    'total amount of labels
    Public ReadOnly Property TotalLabels() As Integer
        Get
            ' Counts the shared list, so the result reflects additions made through any instance
            ' or by GenerateLabels.
            Return _Labels.Count
        End Get
    End Property

    ''' <summary>
    ''' Appends "1" to "24" rather than replacing the list, so a second New leaves 48 entries: "1"
    ''' to "24" twice.
    ''' </summary>
    Public Sub New()
        For X As Int16 = 1 To 24 Step 1
            _Labels.Add(CStr(X))
        Next
    End Sub
    'colour of text on labels
    Public Shared Property Colour() As Color
        Get
            Return _Colour
        End Get
        Set(ByVal Value As Color)
            _Colour = Value
        End Set
    End Property
    'colour of text on labels
    Public Shared Property EvenColour() As Color
        Get
            Return _EvenColour
        End Get
        Set(ByVal Value As Color)
            _EvenColour = Value
        End Set
    End Property
    'colour of labels background
    Public Shared Property BackgroundColour() As Color
        Get
            Return _BGColour
        End Get
        Set(ByVal Value As Color)
            _BGColour = Value
        End Set
    End Property
    'font of labels
    Public Shared Property Font() As Font
        Get
            Return _myFont
        End Get
        Set(ByVal Value As Font)
            _myFont = Value
        End Set
    End Property
    'add label to the end of the array
    Public Sub Add(ByVal label As String)
        _Labels.Add(label)

    End Sub
    'remove label from index in  array
    Public Sub RemoveAt(ByVal index As Integer)
        ' index must be from 0 to TotalLabels - 1, or ArrayList throws
        ' ArgumentOutOfRangeException, and later entries shift down by one.
        _Labels.RemoveAt(index)
    End Sub
    'insert label at index position in labelsbox
    Public Sub InsertAt(ByVal index As Integer, ByVal value As String)
        ' index may be from 0 to TotalLabels; TotalLabels itself appends to the end, and any other
        ' value throws ArgumentOutOfRangeException.
        _Labels.Insert(index, value)
    End Sub
    'clear all labels
    Public Sub Clear()
        _Labels.Clear()
    End Sub
    'separate subs called depending on how many suffix and delims labels will have
    Public Shared Sub GenerateLabels(ByVal nFirstNum As Integer, ByVal nLastNum As Integer, ByVal bLeadingZero As Boolean)
        ' Rebuilds the list from nFirstNum to nLastNum in ascending order; when nFirstNum is
        ' greater than nLastNum the loop does not run and the list is left empty.
        Dim sLeading As String = ""

        _Labels.Clear()

        For X As Integer = nFirstNum To nLastNum
            sLeading = ""
            If bLeadingZero = True Then
                ' Pads X with zeros to the digit count of nLastNum: for 7 to 120, X = 7 runs y
                ' from 1 to 2 and gives "007", while X = 120 runs from 3 to 2, adds nothing and
                ' stays "120".
                For y As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                    sLeading &= "0"
                Next
                _Labels.Add(sLeading & CStr(X))
            Else
                _Labels.Add(CStr(X))
            End If
        Next

    End Sub
    ''' <summary>
    ''' Same range and padding as the plain overload, with sFirstConst and sFirstDelim placed before
    ''' each number, so "R", "-", 1, 12 with padding gives "R-01" through "R-12".
    ''' </summary>
    Public Shared Sub GenerateLabels(ByVal sFirstConst As String, ByVal sFirstDelim As String, ByVal nFirstNum As Integer, ByVal nLastNum As Integer, ByVal bLeadingZero As Boolean)
        Dim sLeading As String = ""

        _Labels.Clear()

        For X As Integer = nFirstNum To nLastNum
            sLeading = ""
            If bLeadingZero = True Then
                For y As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                    sLeading &= "0"
                Next

                _Labels.Add(sFirstConst & sFirstDelim & sLeading & CStr(X))
            Else
                _Labels.Add(sFirstConst & sFirstDelim & CStr(X))
            End If
        Next

    End Sub
    ''' <summary>
    ''' For each number it adds one label per step of the second sequence, placed after
    ''' sSecondDelim, so labels for one number stay together: "R", "-", 1, 2, "/", "A", "B" gives
    ''' "R-1/A", "R-1/B", "R-2/A", "R-2/B".
    ''' </summary>
    Public Shared Sub GenerateLabels(ByVal sFirstConst As String, ByVal sFirstDelim As String, ByVal nFirstNum As Integer, ByVal nLastNum As Integer, ByVal sSecondDelim As String, ByVal sFirstSeq As String, ByVal sLastSeq As String, ByVal bLeadingZero As Boolean)
        Dim sLeading As String = ""

        _Labels.Clear()

        For X As Integer = nFirstNum To nLastNum
            ' The case depends on sFirstSeq only being exactly "1", "A" or "V"; any other value
            ' adds nothing for every number, so the list ends up empty. In the "1" case, sLastSeq
            ' must convert with CInt or an InvalidCastException is thrown.
            If sFirstSeq = "1" Then
                For Y As Integer = CInt(sFirstSeq) To CInt(sLastSeq)
                    sLeading = ""
                    If bLeadingZero = True Then
                        For Z As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                            sLeading &= "0"
                        Next
                        _Labels.Add(sFirstConst & sFirstDelim & sLeading & CStr(X) & sSecondDelim & Y.ToString)
                    Else
                        _Labels.Add(sFirstConst & sFirstDelim & CStr(X) & sSecondDelim & Y.ToString)
                    End If

                Next
            ElseIf sFirstSeq = "A" Then
                ' Letters are handled as offsets from "A": with sLastSeq "C", Asc gives 67, so Y
                ' runs 0 to 2 and Chr(Y + 65) yields "A", "B", "C". Only the first character of
                ' sLastSeq counts.
                For Y As Integer = Asc(sFirstSeq) - 65 To Asc(sLastSeq) - 65
                    sLeading = ""
                    If bLeadingZero = True Then
                        For Z As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                            sLeading &= "0"
                        Next
                        _Labels.Add(sFirstConst & sFirstDelim & sLeading & CStr(X) & sSecondDelim & Chr(Y + 65))
                    Else
                        _Labels.Add(sFirstConst & sFirstDelim & CStr(X) & sSecondDelim & Chr(Y + 65))
                    End If
                Next
            ElseIf sFirstSeq = "V" Then
                ' Always adds exactly two labels per number, ending in "V" and then "D"; sLastSeq
                ' is ignored in this case.
                sLeading = ""
                If bLeadingZero = True Then
                    For Y As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                        sLeading &= "0"
                    Next
                    _Labels.Add(sFirstConst & sFirstDelim & sLeading & CStr(X) & sSecondDelim & "V")
                    _Labels.Add(sFirstConst & sFirstDelim & sLeading & CStr(X) & sSecondDelim & "D")

                Else
                    _Labels.Add(sFirstConst & sFirstDelim & CStr(X) & sSecondDelim & "V")
                    _Labels.Add(sFirstConst & sFirstDelim & CStr(X) & sSecondDelim & "D")
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same choice of second sequence as the previous overload, but that sequence comes before
    ''' sSecondDelim and the padded number. The number loop is outermost, so labels are grouped by
    ''' number: "R", "-", "A", "C", "/", 1, 2 gives "R-A/1", "R-B/1", "R-C/1", "R-A/2" and so on.
    ''' </summary>
    Public Shared Sub GenerateLabels(ByVal sFirstConst As String, ByVal sFirstDelim As String, ByVal sFirstSeq As String, ByVal sLastSeq As String, ByVal sSecondDelim As String, ByVal nFirstNum As Integer, ByVal nLastNum As Integer, ByVal bLeadingZero As Boolean)

        Dim sLeading As String = ""

        _Labels.Clear()

        If sFirstSeq = "1" Then
            For X As Integer = nFirstNum To nLastNum
                For Y As Integer = CInt(sFirstSeq) To CInt(sLastSeq)
                    sLeading = ""
                    If bLeadingZero = True Then
                        For Z As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                            sLeading &= "0"
                        Next
                        _Labels.Add(sFirstConst & sFirstDelim & Y.ToString & sSecondDelim & sLeading & CStr(X))
                    Else
                        _Labels.Add(sFirstConst & sFirstDelim & Y.ToString & sSecondDelim & CStr(X))
                    End If

                Next
            Next
        ElseIf sFirstSeq = "A" Then
            For X As Integer = nFirstNum To nLastNum
                For Y As Integer = Asc(sFirstSeq) - 65 To Asc(sLastSeq) - 65
                    sLeading = ""
                    If bLeadingZero = True Then
                        For Z As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                            sLeading &= "0"
                        Next
                        _Labels.Add(sFirstConst & sFirstDelim & Chr(Y + 65) & sSecondDelim & sLeading & CStr(X))
                    Else
                        _Labels.Add(sFirstConst & sFirstDelim & Chr(Y + 65) & sSecondDelim & CStr(X))
                    End If
                Next
            Next

        ElseIf sFirstSeq = "V" Then
            ' As in the other "V" case, sLastSeq is unused and each number yields a "V" label
            ' followed by a "D" label.
            For X As Integer = nFirstNum To nLastNum
                sLeading = ""
                If bLeadingZero = True Then
                    For Z As Integer = Len(CStr(X)) To (Len(CStr(nLastNum)) - 1)
                        sLeading &= "0"
                    Next
                    _Labels.Add(sFirstConst & sFirstDelim & "V" & sSecondDelim & sLeading & CStr(X))
                    _Labels.Add(sFirstConst & sFirstDelim & "D" & sSecondDelim & sLeading & CStr(X))
                Else
                    _Labels.Add(sFirstConst & sFirstDelim & "V" & sSecondDelim & CStr(X))
                    _Labels.Add(sFirstConst & sFirstDelim & "D" & sSecondDelim & CStr(X))
                End If
            Next
        End If

    End Sub

    Public Shared Sub GenerateLabels(ByVal nFirstNum1 As Integer, ByVal sDelim1 As String, _
    ByVal nFirstNum2 As Integer, ByVal sDelim2 As String, _
    ByVal nFirstNum3 As Integer, ByVal sDelim3 As String, _
    ByVal nFirstNum4 As Integer, _
    ByVal nLastNum1 As Integer, ByVal nLastNum2 As Integer, ByVal nLastNum3 As Integer, ByVal nLastNum4 As Integer, ByVal bLeadingZero As Boolean)
        _Labels.Clear()

        Dim sLabel1 As String
        Dim sLabel2 As String
        Dim sLabel3 As String
        Dim sLabel4 As String
        Dim sLeading As String

        For A As Integer = nFirstNum1 To nLastNum1
            sLabel1 = ""
            sLeading = ""
            If bLeadingZero = True Then
                ' Each part is padded to the width of its own last number, so the parts can differ
                ' in width: 1 to 9 stays one digit, while 1 to 10 turns 1 into "01".
                For Z As Integer = A.ToString.Length To (Len(CStr(nLastNum1)) - 1)
                    sLeading &= "0"
                Next
                ' Built once per A and reused for every inner combination, since it only depends
                ' on A.
                sLabel1 = sLeading & CStr(A) & sDelim1
            Else
                sLabel1 = CStr(A) & sDelim1
            End If

            For B As Integer = nFirstNum2 To nLastNum2
                sLeading = ""
                sLabel2 = ""
                If bLeadingZero = True Then
                    For Z As Integer = B.ToString.Length To (Len(CStr(nLastNum2)) - 1)
                        sLeading &= "0"
                    Next
                    sLabel2 = (sLabel2 & sLeading & CStr(B) & sDelim2)
                Else

                    sLabel2 = (sLabel2 & CStr(B) & sDelim2)
                End If


                For C As Integer = nFirstNum3 To nLastNum3
                    sLeading = ""
                    sLabel3 = ""

                    If bLeadingZero = True Then
                        For Z As Integer = C.ToString.Length To (Len(CStr(nLastNum3)) - 1)
                            sLeading &= "0"
                        Next
                        sLabel3 = (sLabel3 & sLeading & CStr(C) & sDelim3)
                    Else
                        sLabel3 = sLabel3 & CStr(C) & sDelim3


                    End If

                    For D As Integer = nFirstNum4 To nLastNum4
                        sLeading = ""
                        sLabel4 = ""
                        If bLeadingZero = True Then
                            For Z As Integer = D.ToString.Length To (Len(CStr(nLastNum4)) - 1)
                                sLeading &= "0"
                            Next
                            sLabel4 = (sLabel4 & sLeading & CStr(D))
                        Else
                            sLabel4 = sLabel4 & CStr(D)
                        End If

                        ' Labels are added only in the innermost loop, so the count is the product
                        ' of the four range sizes, and an empty range in any part leaves the list
                        ' empty.
                        _Labels.Add(sLabel1 & sLabel2 & sLabel3 & sLabel4)
                    Next
                Next
            Next


        Next
    End Sub
    ''' <summary>
    ''' Writes each current label on its own line through Debug.WriteLine, which has effect only in
    ''' builds with DEBUG defined; the list itself is not changed.
    ''' </summary>
    Public Shared Sub GenerateFreeTextLabels()
        For Each s As String In _Labels
            Debug.WriteLine(s)
        Next
    End Sub

End Class
