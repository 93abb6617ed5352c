' Stand-in for the Windows DLL call kernel32 CreateMutex, which is not to be had here, with the
' same call form: the named mutex is a lock held on a file named after lpName in the temp folder,
' which other processes meet as a lock violation. Where another copy holds the lock, 183
' (ERROR_ALREADY_EXISTS) is left as the last DLL error, which Err.LastDllError reads, as
' kernel32 leaves it; else 0. The file is kept open so that the lock lives while the program runs.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices

Module Kernel32
    Private heldLock As FileStream

    Public Function CreateMutex(ByVal lpMutexAttributes As Integer, ByVal bInitialOwner As Integer, ByVal lpName As String) As Integer
        Dim lastError As Integer = 0
        heldLock = New FileStream(Path.Combine(Path.GetTempPath(), lpName & ".mutex"), FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
        Try
            heldLock.Lock(0, 1)
        Catch ex As IOException
            lastError = 183
        End Try
        GetType(Marshal).GetMethod("SetLastWin32Error", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, New Object() {lastError})
        Return heldLock.SafeFileHandle.DangerousGetHandle().ToInt32()
    End Function
End Module
