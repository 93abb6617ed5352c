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
    Public dsys, dsys1, dsys2, dsys3, dsys4, dsys5, dsys6, dsys7, dsys8, dsys9 As Double
    Public dsyss, dsysss, dsys77, dvv As Double
    Public dott As Short
    Public b_demo As Boolean
    Public kaktiv As Short
    Public mutexvalue As Integer
    ' The program's start time.
    Public ttime As Date
    Public fso As Scripting.FileSystemObject
    Public fdrv As Scripting.Drive
End Module
