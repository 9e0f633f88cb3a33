Module Start

    ' Argument 1: device type (1 or 2, none means 1). An argument "en" selects the English message texts.
    Sub Main(ByVal args() As String)
        Gerätetyp = If(args.Length > 0 AndAlso args(0) = "2", 2, 1)
        deu_eng = Array.IndexOf(args, "en") < 0
        Application.EnableVisualStyles()
        Dim Fenster As Form = If(Gerätetyp = 1, CType(Form1, Form), Multi41)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Zahlenfelder_Links(Fenster)
        Application.Run(Fenster)
    End Sub

    ' Mono draws the digits of a right-aligned number field under its spin buttons; aligned left
    ' they can be read.
    Sub Zahlenfelder_Links(ByVal Feld As Control)
        If TypeOf Feld Is NumericUpDown Then CType(Feld, NumericUpDown).TextAlign = HorizontalAlignment.Left
        For Each Unterfeld As Control In Feld.Controls
            Zahlenfelder_Links(Unterfeld)
        Next
    End Sub

End Module
