' Declares Form7's fields and a checkbox handler that, once the form is active, copies sys8 into
' sys9 and, when the box is checked, fills Text1(47) with a weighted sum of three other Text1
' entries.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Compatibility = Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Math
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form

#Region "Code, автоматически генерированный конструктором форм Windows "

	Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Command67 As System.Windows.Forms.Button
#End Region 

	
	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
		
		' Skips the handler's work while IsActivated is false.
		If Not IsActivated Then Exit Sub

        ' The block runs only when FreeFile, the next unused VB file number, is not 2.
        If FreeFile() <> 2 Then

            sys9 = sys8

            ' Val turns blank or non-numeric text into 0; e.g. 10, 1 and 0.5 give 56 + 60 + 60 =
            ' 176, shown as "176.0".
            If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then Text1(47).Text = VB6.Format(Val(Text1(38).Text) * 5.6 + Val(Text1(37).Text) * 60 + Val(Text1(39).Text) * 120, "0.0#")

        End If

    End Sub

End Class
