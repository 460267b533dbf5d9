''' <summary>
''' Holds one label layout: the size of a single label, how many fit on its image, the strip that
''' contains them, the page grid of rows and labels per row, and an image index. The constructors
''' and plain properties set these values. LabelsPerPage is computed from the grid each time it is
''' read rather than stored.
''' </summary>
Public Class clsLabelDetail

    Private _size As Rectangle
    Private _count As Short ' number of label rectangles on a Label Image
    Private _LabelTitle As String


    Private _StripSize As SizeF
    Private _RowsPerPage As Short
    Private _LabelsPerRow As Short
    Private _ImageIndex As Short

    ''' <summary>
    ''' Rows per page comes before labels per row in the argument list. Swapping them changes the
    ''' stored grid without raising any error.
    ''' </summary>
    Public Sub New(ByVal rectSize As Rectangle, ByVal intCount As Short, ByVal strLabelTitle As String, ByVal nStripSize As SizeF, ByVal nRowsPerPage As Short, ByVal nLabelsPerRow As Short, ByVal nImageIndex As Short)
        Size = rectSize
        Count = intCount
        LabelTitle = strLabelTitle
        StripSize = nStripSize
        LabelsPerRow = nLabelsPerRow
        RowsPerPage = nRowsPerPage
        ImageIndex = nImageIndex
    End Sub
    ''' <summary>
    ''' Creates a placeholder layout titled "Temp" with zero sizes and a 1 x 1 grid, so
    ''' LabelsPerPage is 1.
    ''' </summary>
    Public Sub New()
        Size = New Rectangle(0, 0, 0, 0)
        Count = 1
        LabelTitle = "Temp"
        StripSize = New SizeF(0, 0)
        LabelsPerRow = 1
        RowsPerPage = 1
        ImageIndex = 0
    End Sub

    Public Property Size() As Rectangle
        Get
            Return _size
        End Get
        Set(ByVal value As Rectangle)
            _size = value
        End Set
    End Property

    Public Property Count() As Short
        Get
            Return _count
        End Get
        Set(ByVal value As Short)
            _count = value
        End Set
    End Property

    Public Property LabelTitle() As String
        Get
            Return _LabelTitle
        End Get
        Set(ByVal value As String)
            _LabelTitle = value
        End Set
    End Property

    Public Property StripSize() As SizeF
        Get
            Return _StripSize
        End Get
        Set(ByVal nStripSize As SizeF)
            _StripSize = nStripSize
        End Set
    End Property

    Public Property RowsPerPage() As Short
        Get
            Return _RowsPerPage
        End Get
        Set(ByVal nRowsPerPage As Short)
            _RowsPerPage = nRowsPerPage
        End Set
    End Property

    Public Property LabelsPerRow() As Short
        Get
            Return _LabelsPerRow
        End Get
        Set(ByVal value As Short)
            _LabelsPerRow = value
        End Set
    End Property

    ''' <summary>
    ''' Multiplies two Shorts, so the product is a Short, and a grid of more than 32767 labels would
    ''' overflow. For example, 20 rows of 12 give 240.
    ''' </summary>
    Public ReadOnly Property LabelsPerPage() As Short
        Get
            Return LabelsPerRow * RowsPerPage
        End Get
    End Property

    Public Property ImageIndex() As Short
        Get
            Return _ImageIndex
        End Get
        Set(ByVal value As Short)
            _ImageIndex = value
        End Set
    End Property

End Class
