' Holds part of the frmMark6 form: one picture box and twelve buttons declared WithEvents, so
' methods of this class can receive their events through Handles clauses once instances are
' assigned to these fields.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents imgAnalysisSpecial1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each field starts as Nothing; assigning a new button moves any Handles-bound handlers from
    ''' the old instance to the new one.
    ''' </summary>
    Public WithEvents cmdPass2009 As System.Windows.Forms.Button
    Public WithEvents cmdPass2010 As System.Windows.Forms.Button
    Public WithEvents cmdPass2011 As System.Windows.Forms.Button
    Public WithEvents cmdPass2023 As System.Windows.Forms.Button
    Public WithEvents cmdPass2022 As System.Windows.Forms.Button
    Public WithEvents cmdPass2021 As System.Windows.Forms.Button
    Public WithEvents cmdPass2017 As System.Windows.Forms.Button
    Public WithEvents cmdPass2016 As System.Windows.Forms.Button
    Public WithEvents cmdPass2015 As System.Windows.Forms.Button
    Public WithEvents cmdPass2014 As System.Windows.Forms.Button
    Public WithEvents cmdPass2013 As System.Windows.Forms.Button
    Public WithEvents cmdPass2012 As System.Windows.Forms.Button

#End Region

End Class
