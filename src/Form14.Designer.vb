Partial Friend Class Form14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsActivated = False
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Command17 As System.Windows.Forms.Button
    Public WithEvents _Combo1_25 As System.Windows.Forms.ComboBox
    Public WithEvents _Command23_25 As System.Windows.Forms.Button
    Public WithEvents _Text7_25 As System.Windows.Forms.TextBox
    Public WithEvents _Check36_30 As System.Windows.Forms.CheckBox
    Public WithEvents _Check36_29 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_24 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_24 As System.Windows.Forms.Button
    Public WithEvents _Combo1_24 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo1_23 As System.Windows.Forms.ComboBox
    Public WithEvents _Command23_23 As System.Windows.Forms.Button
    Public WithEvents _Text7_23 As System.Windows.Forms.TextBox
    Public WithEvents _Check36_23 As System.Windows.Forms.CheckBox
    Public WithEvents Command34 As System.Windows.Forms.Button
    Public WithEvents _Check36_22 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_22 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_22 As System.Windows.Forms.Button
    Public WithEvents _Combo1_22 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo1_21 As System.Windows.Forms.ComboBox
    Public WithEvents _Command23_21 As System.Windows.Forms.Button
    Public WithEvents _Text7_21 As System.Windows.Forms.TextBox
    Public WithEvents _Check36_21 As System.Windows.Forms.CheckBox
    Public WithEvents _Check36_20 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_20 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_20 As System.Windows.Forms.Button
    Public WithEvents _Combo1_20 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_19 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_19 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_19 As System.Windows.Forms.Button
    Public WithEvents _Combo1_19 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo1_18 As System.Windows.Forms.ComboBox
    Public WithEvents _Command23_18 As System.Windows.Forms.Button
    Public WithEvents _Text7_18 As System.Windows.Forms.TextBox
    Public WithEvents _Check36_18 As System.Windows.Forms.CheckBox
    Public WithEvents _Check36_17 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_17 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_17 As System.Windows.Forms.Button
    Public WithEvents _Combo1_17 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_16 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_16 As System.Windows.Forms.Button
    Public WithEvents _Combo1_16 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_15 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_15 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_15 As System.Windows.Forms.Button
    Public WithEvents _Combo1_15 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_14 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_14 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_14 As System.Windows.Forms.Button
    Public WithEvents _Combo1_14 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_13 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_13 As System.Windows.Forms.Button
    Public WithEvents _Combo1_13 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_12 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_12 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_12 As System.Windows.Forms.Button
    Public WithEvents _Combo1_12 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_11 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_11 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_11 As System.Windows.Forms.Button
    Public WithEvents _Combo1_11 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_10 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_10 As System.Windows.Forms.Button
    Public WithEvents _Combo1_10 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_9 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_9 As System.Windows.Forms.Button
    Public WithEvents _Combo1_9 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_8 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_8 As System.Windows.Forms.Button
    Public WithEvents _Combo1_8 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_7 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_7 As System.Windows.Forms.Button
    Public WithEvents _Combo1_7 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_6 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_6 As System.Windows.Forms.Button
    Public WithEvents _Combo1_6 As System.Windows.Forms.ComboBox
    Public WithEvents _Check36_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Text7_0 As System.Windows.Forms.TextBox
    Public WithEvents _Command23_0 As System.Windows.Forms.Button
    Public WithEvents _Combo1_0 As System.Windows.Forms.ComboBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _Combo1_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Command23_1 As System.Windows.Forms.Button
    Public WithEvents _Text7_1 As System.Windows.Forms.TextBox
End Class
