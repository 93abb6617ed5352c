' PENDING: temporary skeletons so the build compiles while the real code is written. Delete each as it lands.
Module Pending6
    Public Sub rb()
    End Sub
    Public Sub ra()
    End Sub
    Public Sub rm()
    End Sub
    Public Sub rpilom()
    End Sub
    Public Sub pm()
    End Sub
    Public Sub pesok()
    End Sub
    Public Sub cement()
    End Sub
    Public Sub gazobetkl()
    End Sub
    Public Sub penobetkl()
    End Sub
    Public Sub srub()
    End Sub
    Public Sub rshl()
    End Sub
    Public Sub rshlp()
    End Sub
    Public Sub rkir()
    End Sub
    Public Sub rkib()
    End Sub
    Public Sub panel()
    End Sub
    Public Sub uteplsten()
    End Sub
    Public Sub uteplstenv()
    End Sub
    Public Sub rkik()
    End Sub
    Public Sub fasad()
    End Sub
    Public Sub gipsa()
    End Sub
    Public Sub pesok1()
    End Sub
    Public Sub smesi()
    End Sub
    Public Sub shpaklsm()
    End Sub
End Module
Module PendingLicence
    Public Sub xxx()
    End Sub
    Public Sub yyy()
    End Sub
    Public Function CreateMutex(ByVal a As Integer, ByVal b As Integer, ByVal n As String) As Integer
    End Function
    Public Function GetMotherBoardID() As String
        Return ""
    End Function
    Public Function GetProcessorID() As String
        Return ""
    End Function
End Module
Partial Friend Class Form1
    Sub cmdGetValue_Click()
    End Sub
End Class
Friend Class Form4
    Inherits System.Windows.Forms.Form
    Public Text22, Text23, Text24, Text25, Text26, Text27, Text28 As System.Windows.Forms.TextBox
End Class
Friend Class Form5
    Inherits System.Windows.Forms.Form
    Public t1 As System.Windows.Forms.TextBox
End Class
Friend Class Form6
    Inherits System.Windows.Forms.Form
End Class
