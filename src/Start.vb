Module Start

    ' Argument 1: device type (1 or 2, none means 1). An argument "en" selects the English message texts.
    Sub Main(ByVal args() As String)
        Gerätetyp = If(args.Length > 0 AndAlso args(0) = "2", 2, 1)
        deu_eng = Array.IndexOf(args, "en") < 0
        Application.EnableVisualStyles()
        If Gerätetyp = 1 Then
            Application.Run(Form1)
        Else
            Application.Run(Multi41)
        End If
    End Sub

End Module
