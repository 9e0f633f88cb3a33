Imports System.IO.Ports

Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    '***********************************************************************************************************************************
    '***********************************************************************************************************************************
    '********************************************************* RadioButton_L_N *********************************************************
    '***********************************************************************************************************************************
    '***********************************************************************************************************************************
    Private Sub RadioButton_L_N_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_L_N.CheckedChanged

        ' CheckedChanged fires both when this button becomes checked and when it is cleared, so
        ' the Else part runs each time the display switches to phase-to-phase. The
        ' phase-to-neutral part only relabels and copies no range values.
        If RadioButton_L_N.Checked = True Then

            Label159.Text = "L1-N"
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"

            ' Label8 is hidden only here, so switching back to phase-to-neutral always hides it.
            Label8.Visible = False

        Else

            Label159.Text = "L1-L2"
            Label160.Text = "L2-L3"
            Label161.Text = "L3-L1"

            ' For any other device type Label8 keeps its current visibility, which is hidden after
            ' coming from phase-to-neutral.
            If D2XX_Unit_NET.Gerätetyp = 2 Then

                Label8.Visible = True

            End If

            'L1
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                ' Each output has one start/end control pair: Aus1 uses
                ' NumericUpDown_AnMAA8/EndMAA8, Aus2 uses 9, Aus3 uses 10 and Aus4 uses 11. Each
                ' block takes one output on a phase and copies its start and end values to another
                ' output on a different phase. Outputs on the same phase are never paired. If no
                ' output matches SpannungL1, SpannungL2 or SpannungL3, nothing is copied and only
                ' the labels change.
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                    ' Setting Value outside the target's Minimum..Maximum throws
                    ' ArgumentOutOfRangeException, so paired controls need ranges that accept each
                    ' other's values. A changed Value also raises the target's ValueChanged event.
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                    ' The ElseIf chain stops at the first match. If Aus2 and Aus3 are both on L2,
                    ' only Aus2 gets the values in this block.
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value

                End If

            End If
            ' This second block for Aus1 looks for the remaining phase. Both blocks can fire, so
            ' with Aus1 on L1, Aus2 on L2 and Aus3 on L3, MAA9 and MAA10 both receive MAA8's
            ' values.
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value

                End If

            End If

            'L2
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value

                End If

            End If
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value

                End If

            End If

            'L3
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value

                End If

            End If
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value

                End If

            End If

            'L1
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                ' From here the copies also run into NumericUpDown_AnMAA8/EndMAA8. The blocks run
                ' in order and each reads the current control values, so earlier copies feed later
                ' ones. Example: Aus1 on L1, Aus2 on L2, MAA8 at start 4 and end 20, MAA9 at start
                ' 0 and end 10. The first block sets MAA9 to 4/20, so this copy writes 4/20 back
                ' into MAA8 and Aus1's values are kept. Reordering these blocks changes which
                ' output's values end up in all paired controls.
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value

                End If

            End If
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value

                End If

            End If

            'L2
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                ' Aus2 on L2 with Aus1 on L1 is the same pairing the first Aus1 block handled. By
                ' now both pairs hold the same values unless Aus1 was matched to another output
                ' first.
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value

                End If

            End If
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value

                End If

            End If

            'L3
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value

                End If

            End If
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value

                End If

            End If

            'L1
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                ' For Aus3 the other outputs are tested in the order Aus2, Aus1, Aus4. When two of
                ' them share the wanted phase, Aus2 is preferred over Aus1.
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                    ' This copy into MAA8 happens only when Aus2 is not on L2, because the Aus2
                    ' test comes first in the chain.
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value

                End If

            End If
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value

                End If

            End If

            'L2
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value

                End If

            End If
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value

                End If

            End If

            'L3
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value

                End If

            End If
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value

                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value

                End If

            End If

            'L1
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                ' For Aus4 the test order is Aus2, Aus3, Aus1. These blocks run last, so any value
                ' they write stays in place when the handler returns.
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                    ' MAA8 is written here only if neither Aus2 nor Aus3 is on L2.
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value

                End If

            End If
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value

                End If

            End If

            'L2
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value

                End If

            End If
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value

                End If

            End If

            'L3
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value

                End If

            End If
            ' This is the last copy of the handler. After it, every output on a phase that found a
            ' partner on another phase holds the start and end values last copied into it.
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then

                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value

                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then

                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value

                End If

            End If

        End If

    End Sub

    Private Sub KonfigSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigSendenToolStripMenuItem.Click
        Konfig_Senden(ProgressBar1)
    End Sub

    Private Sub KonfigurationAuslesenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurationAuslesenToolStripMenuItem.Click, ButtonKonfig_Lesen.Click
        Konfig_Lesen(ProgressBar1, TextBox_Seriennr, TextBox_LetzteKal, TextBox_NächstKal)
    End Sub

    Private Sub ButtonKonfig_Senden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKonfig_Senden.Click
        Form2.Show()
    End Sub

    Private Sub ComboBox_G1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_G1.SelectedIndexChanged
        G_Auswahl(ComboBox_G1, Label155, NumericUpDown_KWH, NumericUpDown_G1, Label167, ComboBox_G1Min, "kWh")
    End Sub

    Private Sub ComboBox_G2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_G2.SelectedIndexChanged
        G_Auswahl(ComboBox_G2, Label158, NumericUpDown_KVARH, NumericUpDown_G2, Label168, ComboBox_G2Min, "kvarh")
    End Sub

    Private Sub ComboBox_Eingangsspg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Eingangsspg.SelectedIndexChanged
        ' Indices 1 to 3 measure through a voltage transformer.
        Wandler_Auswahl(ComboBox_Eingangsspg.SelectedIndex > 0, NumericUpDown_Primärspg, Label55)
    End Sub

    Private Sub NumericUpDown_Primärspg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Primärspg.ValueChanged
        Primärwert_Übernehmen(ComboBox_Eingangsspg.SelectedIndex > 0, NumericUpDown_Primärspg, NumericUpDown_SpgL1, NumericUpDown_SpgL2, NumericUpDown_SpgL3)
    End Sub

    ''' <summary>
    ''' The frequency range spans at least 10 Hz (label on the frequency tab), so the end value
    ''' stays 10 Hz above the start, as the A9..A11 start handlers keep their end values above it.
    ''' </summary>
    Private Sub NumericUpDown_AnFreq_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnFreq.ValueChanged
        NumericUpDown_EndFreq.Minimum = NumericUpDown_AnFreq.Value + 10
    End Sub

    ''' <summary>
    ''' A unipolar start is 0 to 4 mA, a bipolar one -20 to 0 mA (Datei_Lesen_4 shows it negated and
    ''' Datei_Schreiben_4 stores its magnitude in a Byte). A start outside the new range moves to its
    ''' nearest limit, and the start handler then sets the end's minimum for the new choice.
    ''' </summary>
    Private Sub RadioButton_A9_A11_eins_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_A9_eins.CheckedChanged, RadioButton_A10_eins.CheckedChanged, RadioButton_A11_eins.CheckedChanged
        Dim NumericUpDown_AnMAA As NumericUpDown = NumericUpDown_AnMAA9
        If sender Is RadioButton_A10_eins Then NumericUpDown_AnMAA = NumericUpDown_AnMAA10
        If sender Is RadioButton_A11_eins Then NumericUpDown_AnMAA = NumericUpDown_AnMAA11
        If CType(sender, RadioButton).Checked = True Then
            NumericUpDown_AnMAA.Minimum = 0
            NumericUpDown_AnMAA.Maximum = 4
        Else
            NumericUpDown_AnMAA.Minimum = -20
            NumericUpDown_AnMAA.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' The unit of the L1 or L2 current range: the range keeps its current, so mA is the A value
    ''' times 1000 (Datei_Schreiben divides an mA range by 1000), within the control's limits.
    ''' </summary>
    Private Sub ComboBox_StromL1_L2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_StromL1.SelectedIndexChanged, ComboBox_StromL2.SelectedIndexChanged
        Dim NumericUpDown_Strom As NumericUpDown = NumericUpDown_StromL1
        If sender Is ComboBox_StromL2 Then NumericUpDown_Strom = NumericUpDown_StromL2
        If CType(sender, ComboBox).SelectedIndex = 1 Then
            NumericUpDown_Strom.Value = Math.Min(NumericUpDown_Strom.Value * 1000, NumericUpDown_Strom.Maximum)
        Else
            NumericUpDown_Strom.Value = Math.Max(Math.Round(NumericUpDown_Strom.Value / 1000), NumericUpDown_Strom.Minimum)
        End If
    End Sub

End Class
