' Host stand-in: Windows keeps the processors' description under
' HKLM\HARDWARE\DESCRIPTION\System\CentralProcessor, which Mono's registry lacks. This program
' writes there, for each processor that /proc/cpuinfo lists, a subkey (0, 1, ...) with its
' ProcessorNameString: its model name, or the machine's architecture where cpuinfo gives none
' (Arm), so that the program's start-up and key request read the host's own values.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Module SeedRegistry
    Sub Main()
        Dim index As Integer = -1
        Using processors As RegistryKey = Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor")
            For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                Dim parts() As String = line.Split(":"c)
                If parts.Length < 2 Then Continue For
                Select Case parts(0).Trim()
                    Case "processor"
                        index = Integer.Parse(parts(1).Trim())
                        Using cpu As RegistryKey = processors.CreateSubKey(index.ToString())
                            cpu.SetValue("ProcessorNameString", RuntimeInformation.OSArchitecture.ToString())
                        End Using
                    Case "model name"
                        Using cpu As RegistryKey = processors.CreateSubKey(index.ToString())
                            cpu.SetValue("ProcessorNameString", parts(1).Trim())
                        End Using
                End Select
            Next
        End Using
    End Sub
End Module
