' Sets up the main form by creating its label objects and definitions, setting default white label
' and black font colours and the startup flags, and then building the designer controls; Dispose
' releases the designer's component container.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        myLabels = New Labels

        LabelType = New clsLabelDetail

        LabelColour = Color.White
        FontColour = Color.Black

        SplashTicks = 0

        bStartUp = True
        bLeadingZeros = False

        Definitions = New clsLabelDefinitions

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is freed only when disposing is True, as on an explicit Dispose
        ' call, while the base form is disposed in both cases.
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
