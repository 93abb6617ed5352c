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
