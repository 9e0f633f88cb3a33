''' <summary>
''' Asks whether to send the open window's configuration to the device. Ja sends it as that
''' window's menu item "Konfiguration senden" does, Nein closes the dialog.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Text = "Konfiguration an das Gerät senden?", .AutoSize = True, .Location = New Point(12, 15)}
    Friend WithEvents Button_Ja As New Button With {.Text = "Ja", .Location = New Point(12, 45)}
    Friend WithEvents Button_Nein As New Button With {.Text = "Nein", .Location = New Point(100, 45)}

    Public Sub New()
        Text = "Konfiguration senden"
        ClientSize = New Size(250, 80)
        Controls.AddRange(New Control() {Label1, Button_Ja, Button_Nein})
    End Sub

    Private Sub Button_Ja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ja.Click
        Close()
        If Gerätetyp = 1 Then
            Konfig_Senden(Form1.ProgressBar1)
        Else
            Konfig_Senden(Multi41.ProgressBar1)
        End If
    End Sub

    Private Sub Button_Nein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Nein.Click
        Close()
    End Sub

End Class
