Option Strict On
Option Explicit On 

Imports System
Imports System.Environment
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

End Class
