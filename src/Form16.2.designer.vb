Partial Class Form16
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        IsActivated = False
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _Text7_25 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_24 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_23 As System.Windows.Forms.TextBox
    Public WithEvents Command72 As System.Windows.Forms.Button
    Public WithEvents _Text7_22 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_21 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_20 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_19 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_18 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_20 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_10 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_11 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_12 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_13 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_14 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_15 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_16 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_17 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_23 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_22 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_21 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_19 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_18 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_17 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_16 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_15 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_14 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_13 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_12 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_11 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_10 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_26 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_27 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_28 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_29 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_30 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_31 As System.Windows.Forms.TextBox
    Public WithEvents _Text37_24 As System.Windows.Forms.TextBox
    Public WithEvents _Label34_10 As System.Windows.Forms.Label
    Public WithEvents _Label34_9 As System.Windows.Forms.Label
    Public WithEvents _Label34_8 As System.Windows.Forms.Label
    Public WithEvents _Label34_7 As System.Windows.Forms.Label
    Public WithEvents _Label34_6 As System.Windows.Forms.Label
    Public WithEvents _Label34_5 As System.Windows.Forms.Label
    Public WithEvents _Label34_4 As System.Windows.Forms.Label
    Public WithEvents _Label39_3 As System.Windows.Forms.Label
    Public WithEvents _Label34_3 As System.Windows.Forms.Label
    Public WithEvents _Label36_2 As System.Windows.Forms.Label
    Public WithEvents _Label16_1 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents _Label14_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents _Label17_1 As System.Windows.Forms.Label
    Public WithEvents _Label18_1 As System.Windows.Forms.Label
    Public WithEvents _Label19_1 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents _Label21_1 As System.Windows.Forms.Label
    Public WithEvents _Label22_1 As System.Windows.Forms.Label
    Public WithEvents _Label23_1 As System.Windows.Forms.Label
    Public WithEvents _Label30_2 As System.Windows.Forms.Label
    Public WithEvents _Label31_2 As System.Windows.Forms.Label
    Public WithEvents _Label32_2 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents _Label34_2 As System.Windows.Forms.Label
    Public WithEvents _Label30_1 As System.Windows.Forms.Label
    Public WithEvents _Label31_1 As System.Windows.Forms.Label
    Public WithEvents _Label32_1 As System.Windows.Forms.Label
    Public WithEvents _Label34_1 As System.Windows.Forms.Label
    Public WithEvents _Label35_1 As System.Windows.Forms.Label
    Public WithEvents _Label36_1 As System.Windows.Forms.Label
    Public WithEvents _Label37_1 As System.Windows.Forms.Label
#End Region 
End Class
