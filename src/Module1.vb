''' <summary>
''' Holds one shared instance of each form, all created together when the module initializes, so
''' every form is already constructed by the time Main passes Fm99 to Application.Run. Any code can
''' reach another form through these fields. Forms move between screens by showing the target and
''' hiding themselves, as Form99's button does with Fm26. Because only instances are swapped and
''' never recreated, each form keeps its control values between visits.
''' </summary>
Module Module1
    ''' <summary>
    ''' Each FmN field is the only instance of its form that the shown code creates. Calling Show on
    ''' a field reuses that object, so data entered earlier is still there. If code closes or
    ''' disposes one of these forms, a later Show on that field would fail unless the field is first
    ''' given a new instance.
    ''' </summary>
    Public Fm1 As New Form1
    Public Fm2 As New Form2
    Public Fm3 As New Form3
    Public Fm4 As New Form4
    Public Fm5 As New Form5
    Public Fm6 As New Form6
    Public Fm7 As New Form7
    Public Fm8 As New Form8
    Public Fm9 As New Form9
    Public Fm10 As New Form10
    Public Fm11 As New Form11
    Public Fm12 As New Form12
    Public Fm13 As New Form13
    Public Fm14 As New Form14
    Public Fm15 As New Form15
    Public Fm16 As New Form16
    Public Fm17 As New Form17
    Public Fm18 As New Form18
    Public Fm19 As New Form19
    Public Fm20 As New Form20
    Public Fm21 As New Form21
    Public Fm22 As New Form22
    Public Fm23 As New Form23
    Public Fm24 As New Form24
    Public Fm25 As New Form25
    Public Fm26 As New Form26
    Public Fm27 As New Form27
    Public Fm28 As New Form28
    Public Fm29 As New Form29
    Public Fm30 As New Form30
    Public Fm31 As New Form31
    Public Fm32 As New Form32
    Public Fm33 As New Form33
    Public Fm34 As New Form34
    Public Fm35 As New Form35
    Public Fm36 As New Form36
    Public Fm37 As New Form37
    Public Fm38 As New Form38
    Public Fm39 As New Form39
    Public Fm40 As New Form40
    Public Fm41 As New Form41
    Public Fm42 As New Form42
    Public Fm43 As New Form43
    Public Fm44 As New Form44
    Public Fm45 As New Form45
    Public Fm46 As New Form46
    Public Fm47 As New Form47
    Public Fm48 As New Form48
    Public Fm49 As New Form49
    Public Fm50 As New Form50
    Public Fm51 As New Form51
    Public Fm52 As New Form52
    Public Fm53 As New Form53
    Public Fm54 As New Form54
    Public Fm55 As New Form55
    Public Fm56 As New Form56
    Public Fm57 As New Form57
    Public Fm58 As New Form58
    Public Fm59 As New Form59
    Public Fm60 As New Form60
    Public Fm61 As New Form61
    Public Fm62 As New Form62
    Public Fm63 As New Form63
    Public Fm64 As New Form64
    Public Fm65 As New Form65
    Public Fm66 As New Form66
    Public Fm67 As New Form67
    Public Fm68 As New Form68
    Public Fm69 As New Form69
    Public Fm70 As New Form70
    Public Fm71 As New Form71
    Public Fm72 As New Form72
    Public Fm73 As New Form73
    Public Fm74 As New Form74
    Public Fm75 As New Form75
    Public Fm76 As New Form76
    Public Fm77 As New Form77
    Public Fm78 As New Form78
    Public Fm79 As New Form79
    Public Fm80 As New Form80
    Public Fm81 As New Form81
    Public Fm82 As New Form82
    Public Fm83 As New Form83
    Public Fm84 As New Form84
    Public Fm85 As New Form85
    Public Fm86 As New Form86
    Public Fm87 As New Form87
    Public Fm88 As New Form88
    Public Fm89 As New Form89
    Public Fm90 As New Form90
    Public Fm91 As New Form91
    Public Fm92 As New Form92
    Public Fm93 As New Form93
    Public Fm94 As New Form94
    Public Fm95 As New Form95
    Public Fm96 As New Form96
    Public Fm97 As New Form97
    Public Fm98 As New Form98
    ''' <summary>
    ''' Fm99 is the startup form. Form99's button hides it and shows Fm26 rather than closing it,
    ''' which keeps this instance alive for the message loop.
    ''' </summary>
    Public Fm99 As New Form99
    Public Fm100 As New Form100
    Public Fm101 As New Form101
    Public Fm102 As New Form102
    Public Fm103 As New Form103
    Public Fm104 As New Form104
    Public Fm105 As New Form105
    Public Fm106 As New Form106
    Public Fm107 As New Form107
    Public Fm108 As New Form108
    Public Fm109 As New Form109
    Public Fm110 As New Form110
    Public Fm111 As New Form111
    Public Fm112 As New Form112
    Public Fm113 As New Form113
    Public Fm114 As New Form114
    Public Fm115 As New Form115
    Public Fm116 As New Form116
    Public Fm117 As New Form117
    Public Fm118 As New Form118
    Public Fm119 As New Form119
    Public Fm120 As New Form120
    Public Fm121 As New Form121

    Sub Main()
        ' Application.Run makes Fm99 the main form and runs the message loop until Fm99 closes.
        ' Closing any other form does not stop the loop. Hiding Fm99 does not stop it either, so
        ' the program keeps running while other forms are on screen.
        Application.Run(Fm99)
    End Sub
End Module
