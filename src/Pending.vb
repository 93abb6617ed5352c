' PENDING: temporary skeletons so the build compiles while the real code is written. Delete each as it lands.
Module Pending7
    Public Sub plenka()
    End Sub
    Public Sub uteplkr()
    End Sub
    Public Sub dsp()
    End Sub
    Public Sub plenka1()
    End Sub
    Public Sub proflist()
    End Sub
    Public Sub csp()
    End Sub
    Public Sub dsp1()
    End Sub
    Public Sub penobeton()
    End Sub
    Public Sub fanera()
    End Sub
    Public Sub metalcher()
    End Sub
    Public Sub gibcher()
    End Sub
    Public Sub fason()
    End Sub
    Public Sub sendvichkrov()
    End Sub
    Public Sub gazobet()
    End Sub
    Public Sub penobet()
    End Sub
    Public Sub rulonka()
    End Sub
    Public Sub stupen()
    End Sub
    Public Sub plitalest()
    End Sub
    Public Sub kraskaf()
    End Sub
    Public Sub plenkav()
    End Sub
    Public Sub shersht()
    End Sub
    Public Sub chissht()
    End Sub
    Public Sub shpakl()
    End Sub
    Public Sub gipsnakl()
    End Sub
    Public Sub gipsnakar()
    End Sub
    Public Sub rabota_krana()
    End Sub
    Public Sub rabota_pogruz()
    End Sub
    Public Sub zarplata()
    End Sub
    Public Sub elektro()
    End Sub
    Public Sub prochee()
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
