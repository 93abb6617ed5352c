Option Strict Off
Option Explicit On
' "Авторы": the program's title and version.
Partial Friend Class Form6
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
End Class
