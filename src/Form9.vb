' Closing this form, from its button or otherwise, hides it and hands control back to Form8,
' unless Form1's Text29 reads "END".
Partial Friend Class Form9
    Inherits System.Windows.Forms.Form
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Me.Close()
    End Sub
    Private Sub Form9_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When Text29 holds "END", Form8 is left as it was: it is neither re-enabled nor
        ' activated.
        If Form1.Text29.Text = "END" Then
            Exit Sub
        End If
        Me.Visible = False
        ' Form8 is re-enabled before Activate so it accepts input once it regains focus.
        Form8.Enabled = True
        Form8.Activate()
    End Sub
End Class
