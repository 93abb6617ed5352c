Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ' Start-up: the program's folders, the internet key that m_kl_reg copies into the working
    ' folder, and the key check (Timer2).
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " RS_2.1.4"
        ttime = Now
        fso = New Scripting.FileSystemObject
        sdir_ = My.Application.Info.DirectoryPath
        fdrv = fso.GetDrive(fso.GetDriveName(sdir_))
        stempdir_ = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\"
        skey = ""
        skey1 = ""
        On Error Resume Next
        FileOpen(1, stempdir_ & "key.key", OpenMode.Input)
        Input(1, skey)
        Input(1, skey1)
        FileClose(1)
        On Error GoTo 0
        Timer2.Enabled = True
    End Sub

    ' Reads the registry value named by cboHKey (hive), txtKey (key) and txtSubkey (value name)
    ' into lblValue; "" where there is none.
    Private Sub cmdGetValue_Click()
        On Error GoTo none
        lblValue.Text = CStr(Microsoft.Win32.Registry.GetValue(cboHKey.Text & "\" & txtKey.Text, txtSubkey.Text, ""))
        Exit Sub
none:
        lblValue.Text = ""
    End Sub
End Class
