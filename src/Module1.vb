Option Strict Off
Option Explicit On
Module Module1
    ' Licence and start-up state shared by Form1's timers, Command39 (Form1) and Command64 (Form7).
    Public sys, sys1, sys2, sys3, sys4, sys5, sys6, sys7, sys8, sys9 As String
    Public sys11, sys22, sys33, sys44, sys66, sys99, sys999 As String
    Public s11sys, s11sys1, syscheck, s_os As String
    ' Scratch text shared by the forms (the stored key, comma replacement).
    Public ss As String
    ' The internet key that m_kl_reg copies into the working folder, read at start-up.
    Public skey, skey1 As String
    ' The program's working folder (ends in "\") and its install folder.
    Public stempdir_, sdir_ As String
    Public dsys, dsys1, dsys2, dsys3, dsys4, dsys5, dsys6, dsys7, dsys9 As Double
    Public dsyss, dsysss, dsys77, dvv As Double
    Public dott As Short
    Public b_demo As Boolean
    Public kaktiv As Short
    Public mutexvalue As Integer
    ' The program's start time.
    Public ttime As Date
    Public fso As Scripting.FileSystemObject
    Public fdrv As Scripting.Drive

    ' 6 этап расчета: the stage flags that Command39 (Form1) and Command64 (Form7) wait for.
    Public Sub xxx()
        dsys6 = 1
        dsys5 = 5
    End Sub

    ' A response code has been entered (Command29): the window stays locked until Timer10's
    ' countdown re-enables it.
    Public Sub yyy()
        Form1.Frame2.Enabled = False
    End Sub

    ' The board's serial number, "" where the host gives none.
    Public Function GetMotherBoardID() As String
        Return WmiValue("Win32_BaseBoard", "SerialNumber")
    End Function

    ' The processor's identifier, "" where the host gives none.
    Public Function GetProcessorID() As String
        Return WmiValue("Win32_Processor", "ProcessorId")
    End Function

    ' The first instance's value of a WMI property; "" where WMI or the value is missing.
    Private Function WmiValue(ByVal wmiClass As String, ByVal name As String) As String
        Try
            For Each mo As System.Management.ManagementObject In New System.Management.ManagementObjectSearcher("SELECT " & name & " FROM " & wmiClass).Get()
                Return Trim(CStr(mo(name)))
            Next
        Catch
        End Try
        Return ""
    End Function
End Module
