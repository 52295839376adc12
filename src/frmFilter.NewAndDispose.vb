' Builds the filter form's controls on construction, and on disposal releases the component
' container before handing off to the base form.
Option Strict Off
Option Explicit On

Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds twelve entries, indexed 0 through 11.
    ''' </summary>
    Dim filterSettings(11) As frmMark6.filter_Structure

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents btnReset As System.Windows.Forms.Button
End Class
