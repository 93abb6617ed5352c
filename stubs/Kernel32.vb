' Stand-in for the Windows DLL call kernel32 CreateMutex, which is not to be had here: a named
' mutex of the framework, with the same call form. The mutex is kept so that it lives while the
' program runs. On Windows the framework's own CreateMutex call leaves ERROR_ALREADY_EXISTS (183)
' in Err.LastDllError when another copy holds the name; Mono's named mutexes are seen only
' inside one process, so there the working folder's lock file (Form1.Timer11) stops a second copy.
Module Kernel32
    Private heldMutex As System.Threading.Mutex

    Public Function CreateMutex(ByVal lpMutexAttributes As Integer, ByVal bInitialOwner As Integer, ByVal lpName As String) As Integer
        Dim createdNew As Boolean
        heldMutex = New System.Threading.Mutex(bInitialOwner <> 0, lpName, createdNew)
        Return heldMutex.SafeWaitHandle.DangerousGetHandle().ToInt32()
    End Function
End Module
