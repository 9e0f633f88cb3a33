Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps output A10's voltage display current. When outputs are not measured against neutral,
    ''' it also pushes A10's start and end current to the output whose phase pairs with A10's
    ''' (Aus3). Each assignment raises the target's ValueChanged; while Partner_Kopieren is set,
    ''' that output's handler updates its own display and Minimum but copies nothing back.
    ''' </summary>
    Private Sub NumericUpDown_EndMAA10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA10.ValueChanged
        ' The shown voltage is half the current: 20 mA gives 10 and 5 mA gives 2.5. CStr formats
        ' with the current culture, so the decimal separator may be a comma.
        TextBox_EndVoltA10.Text = CStr(NumericUpDown_EndMAA10.Value / 2)
        ' When measured against neutral, each output keeps its own range and only the text above
        ' changes.
        If (Not RadioButton_L_N.Checked) And Not Partner_Kopieren Then
            Partner_Kopieren = True
            Try
                ' The six blocks are separate Ifs, not ElseIf, so two blocks with the same Aus3 test
                ' can both fire, each looking for a different partner phase. One change can thus reach
                ' two outputs.
                If (Aus3 = SpannungL1) Then
                    ' Within a block the ElseIf order sets priority: Aus2 (A9), then Aus1 (A8), then
                    ' Aus4 (A11). Only the first output found on the partner phase gets the copy.
                    If (Aus2 = SpannungL2) Then
                        ' Start is copied before end. Each copied value must lie within the target
                        ' control's Minimum and Maximum, or the Value setter throws.
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus1 = SpannungL2) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus4 = SpannungL2) Then
                        ' A11's start handler runs here and may raise A11's end Minimum before its end
                        ' value is assigned on the next line.
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                If (Aus3 = SpannungL1) Then
                    If (Aus2 = SpannungL3) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus1 = SpannungL3) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus4 = SpannungL3) Then
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                If (Aus3 = SpannungL2) Then
                    If (Aus2 = SpannungL1) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus1 = SpannungL1) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus4 = SpannungL1) Then
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                If (Aus3 = SpannungL2) Then
                    If (Aus2 = SpannungL3) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus1 = SpannungL3) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus4 = SpannungL3) Then
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                If (Aus3 = SpannungL3) Then
                    If (Aus2 = SpannungL1) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus1 = SpannungL1) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus4 = SpannungL1) Then
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                If (Aus3 = SpannungL3) Then
                    If (Aus2 = SpannungL2) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus1 = SpannungL2) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf (Aus4 = SpannungL2) Then
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
            Finally
                Partner_Kopieren = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Updates A11's voltage display and keeps its end above its start when RadioButton_A11_eins is
    ''' checked. It then mirrors A11's range the same way the A10 handler does, with Aus4 as the
    ''' source phase and priority Aus2 (A9), Aus3 (A10), Aus1 (A8).
    ''' </summary>
    Private Sub NumericUpDown_AnMAA11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnMAA11.ValueChanged
        TextBox_AnVoltA11.Text = CStr(NumericUpDown_AnMAA11.Value / 2)
        If Me.RadioButton_A11_eins.Checked = True Then
            ' A start of 4 gives an end minimum of 5. Raising Minimum above the current end lifts
            ' the end value to it, which fires EndMAA11's handler before the copies below run.
            NumericUpDown_EndMAA11.Minimum = NumericUpDown_AnMAA11.Value + 1
        Else
            ' Without that option the end only has to be at least 1, so it may lie at or below the
            ' start.
            NumericUpDown_EndMAA11.Minimum = 1
        End If
        ' Minimum is set first so the copies below take the already lifted end value.
        If (Not RadioButton_L_N.Checked) And Not Partner_Kopieren Then
            Partner_Kopieren = True
            Try
                If (Aus4 = SpannungL1) Then
                    If (Aus2 = SpannungL2) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL2) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL2) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL1) Then
                    If (Aus2 = SpannungL3) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL3) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL3) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If

                If (Aus4 = SpannungL2) Then
                    If (Aus2 = SpannungL1) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL1) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL1) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL2) Then
                    If (Aus2 = SpannungL3) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL3) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL3) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL3) Then
                    If (Aus2 = SpannungL1) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL1) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL1) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL3) Then
                    If (Aus2 = SpannungL2) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL2) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL2) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
            Finally
                Partner_Kopieren = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring as the start handler, but without touching the end Minimum. Any change to the
    ''' end, including the lift from a raised Minimum, copies the whole A11 range, unless it comes
    ''' from another output's copy.
    ''' </summary>
    Private Sub NumericUpDown_EndMAA11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA11.ValueChanged
        ' 20 mA shows as 10.
        TextBox_EndVoltA11.Text = CStr(NumericUpDown_EndMAA11.Value / 2)
        If (Not RadioButton_L_N.Checked) And Not Partner_Kopieren Then
            Partner_Kopieren = True
            Try
                If (Aus4 = SpannungL1) Then
                    If (Aus2 = SpannungL2) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL2) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL2) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL1) Then
                    If (Aus2 = SpannungL3) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL3) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL3) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If

                If (Aus4 = SpannungL2) Then
                    If (Aus2 = SpannungL1) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL1) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL1) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL2) Then
                    If (Aus2 = SpannungL3) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL3) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL3) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL3) Then
                    If (Aus2 = SpannungL1) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL1) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL1) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
                If (Aus4 = SpannungL3) Then
                    If (Aus2 = SpannungL2) Then
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus3 = SpannungL2) Then
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                    ElseIf (Aus1 = SpannungL2) Then
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                    End If
                End If
            Finally
                Partner_Kopieren = False
            End Try
        End If
    End Sub

End Class
