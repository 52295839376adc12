Option Strict On
Option Explicit On
Imports System.Object
Imports System.Drawing
Imports System.Drawing.SystemIcons
Imports System.Drawing.Imaging
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports System.Convert
Imports System.IO.File

Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

End Class
