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
