' Host stand-in for Windows Explorer (explorer.exe), which this machine does not have: opened with
' a folder, as m_papka's Shell("explorer.exe " & folder) opens it, it shows a window listing that
' folder's files.
Imports System.IO
Imports System.Windows.Forms

Module Explorer
    Sub Main(ByVal args() As String)
        Dim folder As String = String.Join(" ", args).Replace("\", "/")
        Dim list As New ListBox With {.Dock = DockStyle.Fill}
        For Each entry As String In Directory.GetFileSystemEntries(folder)
            list.Items.Add(Path.GetFileName(entry))
        Next
        Dim window As New Form With {.Text = folder, .Width = 480, .Height = 320}
        window.Controls.Add(list)
        Application.Run(window)
    End Sub
End Module
