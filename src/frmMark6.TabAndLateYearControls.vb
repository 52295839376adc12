Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents ties any Handles-clause handlers to whatever control the field holds. Assigning a
    ''' new control moves those handlers to it, and setting Nothing detaches them. Until a control
    ''' is assigned, the field is Nothing and any member access throws NullReferenceException.
    ''' </summary>
    Public WithEvents cmdPass2018 As System.Windows.Forms.Button
    ''' <summary>
    ''' Being Public, these fields can be read or reassigned by any code holding a frmMark6
    ''' reference, not only by the form itself, and such a reassignment still carries the field's
    ''' Handles-clause handlers with it.
    ''' </summary>
    Public WithEvents cmdPass2019 As System.Windows.Forms.Button
    Public WithEvents cmdPass2020 As System.Windows.Forms.Button
    ''' <summary>
    ''' Field order has no effect on layout or tab order, so these declarations can be regrouped
    ''' without changing the window.
    ''' </summary>
    Public WithEvents cmd2015 As System.Windows.Forms.Button
    ''' <summary>
    ''' The cmd numbers here fill 2015 to 2040 in scattered order, and nothing in these declarations
    ''' ties the number in a name to a value or to a place on screen.
    ''' </summary>
    Public WithEvents cmd2027 As System.Windows.Forms.Button
    Public WithEvents cmd2026 As System.Windows.Forms.Button
    Public WithEvents cmd2025 As System.Windows.Forms.Button
    Public WithEvents cmd2024 As System.Windows.Forms.Button
    Public WithEvents cmd2023 As System.Windows.Forms.Button
    Public WithEvents cmd2022 As System.Windows.Forms.Button
    Public WithEvents cmd2018 As System.Windows.Forms.Button
    Public WithEvents cmd2017 As System.Windows.Forms.Button
    Public WithEvents cmd2016 As System.Windows.Forms.Button
    Public WithEvents cmd2019 As System.Windows.Forms.Button
    Public WithEvents cmd2020 As System.Windows.Forms.Button
    Public WithEvents cmd2021 As System.Windows.Forms.Button
    ''' <summary>
    ''' The cmdPass numbers cover 2018 to 2020 and 2024 to 2040, a subset of the cmd numbers; no
    ''' declaration links a cmdPass field to the cmd field with the same number.
    ''' </summary>
    Public WithEvents cmdPass2024 As System.Windows.Forms.Button
    Public WithEvents cmdPass2027 As System.Windows.Forms.Button
    Public WithEvents cmdPass2026 As System.Windows.Forms.Button
    Public WithEvents cmdPass2025 As System.Windows.Forms.Button
    ''' <summary>
    ''' Unlike its neighbours this is a RadioButton: with AutoCheck at its default of True, checking
    ''' it clears every other RadioButton in the same parent container, so its container decides its
    ''' group, and CheckedChanged fires for both the one checked and the one cleared.
    ''' </summary>
    Public WithEvents optProfessor17 As System.Windows.Forms.RadioButton
    Public WithEvents cmdPass2040 As System.Windows.Forms.Button
    Public WithEvents cmdPass2039 As System.Windows.Forms.Button
    Public WithEvents cmdPass2038 As System.Windows.Forms.Button
    Public WithEvents cmdPass2037 As System.Windows.Forms.Button
    Public WithEvents cmdPass2036 As System.Windows.Forms.Button
    Public WithEvents cmdPass2035 As System.Windows.Forms.Button
    Public WithEvents cmdPass2034 As System.Windows.Forms.Button
    Public WithEvents cmdPass2030 As System.Windows.Forms.Button
    Public WithEvents cmdPass2029 As System.Windows.Forms.Button
    Public WithEvents cmdPass2028 As System.Windows.Forms.Button
    Public WithEvents cmdPass2031 As System.Windows.Forms.Button
    Public WithEvents cmdPass2032 As System.Windows.Forms.Button
    Public WithEvents cmdPass2033 As System.Windows.Forms.Button
    Public WithEvents cmd2040 As System.Windows.Forms.Button
    Public WithEvents cmd2039 As System.Windows.Forms.Button
    Public WithEvents cmd2038 As System.Windows.Forms.Button
    Public WithEvents cmd2037 As System.Windows.Forms.Button
    Public WithEvents cmd2036 As System.Windows.Forms.Button
    Public WithEvents cmd2035 As System.Windows.Forms.Button
    Public WithEvents cmd2031 As System.Windows.Forms.Button
    Public WithEvents cmd2030 As System.Windows.Forms.Button
    Public WithEvents cmd2029 As System.Windows.Forms.Button
    Public WithEvents cmd2032 As System.Windows.Forms.Button
    Public WithEvents cmd2033 As System.Windows.Forms.Button
    Public WithEvents cmd2034 As System.Windows.Forms.Button
    Public WithEvents cmd2028 As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex is -1 while the control has no TabPages, so code reading the selected page
    ''' must allow for that case.
    ''' </summary>
    Public WithEvents tabMark6 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The cmd numbers skip 2013 and 2014, so cmd2012 has no adjacent fields.
    ''' </summary>
    Public WithEvents cmd2012 As System.Windows.Forms.Button
End Class
