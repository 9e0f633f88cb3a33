Imports System.IO
Imports System.Reflection

' The program keeps its state in one module and the stand-in listens on one port: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: fresh default instances of the windows, the window's settings, the device
''' stand-in from stubs/ and the message boxes the program shows.
''' </summary>
Module Hilfen

    ''' <summary>A new default instance of Form1 (device type 1, German texts), as Sub Main runs it.</summary>
    Function Neues_Form1() As Form1
        Gerätetyp = 1
        deu_eng = True
        Multi_E_E4_E11_3_0.My.MyProject.Forms.Form1 = Nothing
        Return Multi_E_E4_E11_3_0.My.MyProject.Forms.Form1
    End Function

    ''' <summary>A new default instance of Multi41 (device type 2, German texts).</summary>
    Function Neues_Multi41() As Multi41
        Gerätetyp = 2
        deu_eng = True
        Multi_E_E4_E11_3_0.My.MyProject.Forms.Multi41 = Nothing
        Return Multi_E_E4_E11_3_0.My.MyProject.Forms.Multi41
    End Function

    ''' <summary>Name and value of every list, number and option field in the window.</summary>
    Function Einstellungen(ByVal Fenster As Control) As SortedDictionary(Of String, String)
        Dim Werte As New SortedDictionary(Of String, String)
        For Each Feld As Control In Fenster.Controls
            If TypeOf Feld Is NumericUpDown Then Werte(Feld.Name) = CType(Feld, NumericUpDown).Value.ToString()
            If TypeOf Feld Is ComboBox Then Werte(Feld.Name) = Feld.Text
            If TypeOf Feld Is RadioButton Then Werte(Feld.Name) = CType(Feld, RadioButton).Checked.ToString()
            For Each Wert In Einstellungen(Feld)
                Werte(Wert.Key) = Wert.Value
            Next
        Next
        Return Werte
    End Function

    ''' <summary>
    ''' Runs the action, closes every message box it shows (MsgBox would wait for a click) and
    ''' returns their texts. The timer ticks inside the box's own message loop on this thread; the
    ''' text is read from Mono's message box form.
    ''' </summary>
    Function Meldungen_Von(ByVal Aktion As Action) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick,
            Sub()
                For Each Fenster As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Fenster.GetType().Name = "MessageBoxForm" Then
                        Texte.Add(CStr(Fenster.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Fenster)))
                        Fenster.Close()
                    End If
                Next
            End Sub
        Uhr.Start()
        Try
            Aktion()
        Finally
            Uhr.Dispose()
        End Try
        Return Texte
    End Function

    ''' <summary>
    ''' The device stand-in of stubs/, started as the README starts it, with the serial characters
    ''' and the sum offset. Dispose stops it and returns the requests it printed.
    ''' </summary>
    Class Gerät
        Implements IDisposable

        Private ReadOnly Prozess As Process

        Sub New(Optional ByVal Offset As Integer = 0, Optional ByVal Seriennr As String = "12340524")
            Dim Start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DeviceStub.exe") & """ " & Seriennr & " " & Offset)
            Start.UseShellExecute = False
            Start.RedirectStandardOutput = True
            Prozess = Process.Start(Start)
            ' The first line comes once it listens.
            Prozess.StandardOutput.ReadLine()
        End Sub

        Public Property Anfragen As String

        Sub Dispose() Implements IDisposable.Dispose
            Prozess.Kill()
            Prozess.WaitForExit()
            Anfragen = Prozess.StandardOutput.ReadToEnd()
        End Sub

    End Class

End Module
