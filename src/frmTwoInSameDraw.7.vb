Option Explicit On 

Imports Microsoft.Win32
Imports System
Imports System.ComponentModel
Imports System.Drawing

Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
