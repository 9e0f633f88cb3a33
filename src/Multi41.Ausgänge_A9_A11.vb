' Keeps the start and end current settings of outputs A9, A10 and A11 in step. Every change shows
' half the new value in a text box, and a start change also sets the lowest allowed end value.
' While RadioButton_L_N is unchecked, the handler for the field the user changed copies that
' output's whole start/end pair to outputs on other phases. It finds those outputs by comparing
' Aus1..Aus4 with SpannungL1..SpannungL3. Each copy assigns start before end, and each assignment
' raises the target's ValueChanged, so handlers run nested inside one another. The shared
' Partner_Kopieren flag is set around the copy and cleared in Finally, so only the outermost
' A9..A11 handler copies and nested ones only refresh their display and end floor.
Imports Microsoft.Win32
Imports System.Drawing.Font
Imports System.Threading.Timer

Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    ' True while an A9..A11 handler copies its range to the partner output, so the partner's own
    ' handler copies nothing back: its older value would overwrite the one just entered.
    Private Partner_Kopieren As Boolean

    ''' <summary>
    ''' Runs on every change of A9's start: a user edit, or an assignment made by the A10 or A11
    ''' handler during its copy. In the second case Partner_Kopieren is already set, so only the
    ''' display and the end floor below are refreshed.
    ''' </summary>
    Private Sub NumericUpDown_AnMAA9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnMAA9.ValueChanged
        ' Shows half the start value. Value is Decimal, so the fraction survives: 25 gives 12.5
        ' and 7 gives 3.5, written with the current culture's decimal separator.
        TextBox_AnVoltA9.Text = NumericUpDown_AnMAA9.Value / 2  'Angezeigter Strom der Stromquelle a9
        ' RadioButton_A9_eins chooses whether A9's end must stay strictly above its start or may
        ' be any value from 1 up.
        If RadioButton_A9_eins.Checked = True Then
            ' Example: start 20 sets the end floor to 21. If the end was 15, the control raises it
            ' to 21 and fires EndMAA9's ValueChanged inside this assignment. The end handler then
            ' runs with the flag still clear and copies the range before this handler reaches its
            ' own copy below.
            NumericUpDown_EndMAA9.Minimum = NumericUpDown_AnMAA9.Value + 1  'Für Messungen von 2AA_E4D (Werteüberlappung verhindern)
        Else
            ' Lowering the floor back to 1 leaves the current end where it is, so an end that was
            ' lifted earlier stays lifted.
            NumericUpDown_EndMAA9.Minimum = 1
        End If
        'Messung Leiterwiderstand des NEUTRALLEITERS:
        If RadioButton_L_N.Checked = False And Not Partner_Kopieren Then
            ' Set before the first assignment, so every ValueChanged raised by the copies below
            ' finds the flag set and skips its own copy block.
            Partner_Kopieren = True
            ' The Value setter throws when a copied value lies outside the target's
            ' Minimum..Maximum. Finally still clears the flag; if it stayed set, no later edit on
            ' A9..A11 would copy to a partner again.
            Try

                'Die (Neben)leitung=stromführend und soll enthalten sein!! (Anschluss Rechts)
                If Aus2 = SpannungL1 Then                               'Wenn a9 L1 Outlet =
                    ' Aus2 is compared as A9's phase, and Aus1, Aus3 and Aus4 as those of A8, A10
                    ' and A11. The ElseIf chain copies to at most one output per block: if both A8
                    ' and A10 are on L2, only A8 is updated.
                    If Aus1 = SpannungL2 Then                           'Kompensation in A8 (L2--a8)
                        ' Start goes first and end second. Whatever the target's start assignment
                        ' does to its end, the next line sets that end to A9's end.
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL2 Then                       'Kompensation in A10 (L2--a10)
                        ' A10's own handler runs during this assignment. It can move
                        ' EndMAA10.Minimum to this start plus one before the end value below is
                        ' assigned, and copies nothing back into A9.
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL2 Then                       'Kompensation in A11 (L2--a11)
                        ' Reached only when neither A8 nor A10 matched L2 in this block.
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If
                ' This is not an ElseIf of the block above, so with A9 on L1 both blocks run and
                ' A9's range can reach two outputs. Example: Aus3 = L2 and Aus4 = L3 copies to A10
                ' in the first block and to A11 in this one.
                If Aus2 = SpannungL1 Then                               'Wenn a9 L1 Outlet =
                    If Aus1 = SpannungL3 Then                           'Kompensation in A8 (L3--a8)
                        ' Same start-then-end order as every copy in this handler.
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL3 Then                       'Kompensation in A10 (L3--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL3 Then                       'Kompensation in A11 (L3--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If

                ' A9 on L2 looks for partners on L1 here and on L3 in the next block. If Aus2
                ' equals none of SpannungL1..SpannungL3, or no other output is on a partner phase,
                ' nothing is copied and only the flag is set and cleared.
                If Aus2 = SpannungL2 Then                               'Wenn a9 L2 Outlet =
                    If Aus1 = SpannungL1 Then                           'Kompensation in A8 (L1--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL1 Then                       'Kompensation in A10 (L1--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL1 Then                       'Kompensation in A11 (L1--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If
                ' Second partner phase for A9 on L2. It runs whether or not the L1 block above
                ' copied anything.
                If Aus2 = SpannungL2 Then                               'Wenn a9 L2 Outlet =
                    If Aus1 = SpannungL3 Then                           'Kompensation in A8 (L3--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL3 Then                       'Kompensation in A10 (L3--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL3 Then                       'Kompensation in A11 (L3--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If

                ' A9 on L3: partners are sought on L1 here and on L2 below, each time trying A8,
                ' then A10, then A11.
                If Aus2 = SpannungL3 Then                               'Wenn a9 L3 Outlet =
                    If Aus1 = SpannungL1 Then                           'Kompensation in A8 (L1--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL1 Then                       'Kompensation in A10 (L1--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL1 Then                       'Kompensation in A11 (L1--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If
                ' Independent of the L1 block above, so A9 on L3 can feed one output on L1 and one
                ' on L2.
                If Aus2 = SpannungL3 Then                               'Wenn a9 L3 Outlet =
                    If Aus1 = SpannungL2 Then                           'Kompensation in A8 (L2--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL2 Then                       'Kompensation in A10 (L2--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL2 Then                       'Kompensation in A11 (L2--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If

                '...end Neutralleiter
            Finally
                ' Runs on every exit from the Try, so the next user edit copies again.
                Partner_Kopieren = False
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Copies on changes of A9's end. The end floor is not touched here because it depends only on
    ''' the start. Both start and end are copied, so the partner always receives A9's full pair even
    ''' when only the end moved.
    ''' </summary>
    Private Sub NumericUpDown_EndMAA9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA9.ValueChanged
        ' Half the end value, e.g. 21 gives 10.5. This handler also runs when the start handler
        ' lifts the end through Minimum; the flag is clear then, so the copy happens here first.
        TextBox_EndVoltA9.Text = NumericUpDown_EndMAA9.Value / 2  'Angezeigter Strom der Stromquelle a9
        'Messung Leiterwiderstand des NEUTRALLEITERS:
        If RadioButton_L_N.Checked = False And Not Partner_Kopieren Then
            ' Set before any copy, so the partner handlers fired below only update their own
            ' displays and floors.
            Partner_Kopieren = True
            ' Finally clears the flag even if a copied value is rejected by the target's Value
            ' setter.
            Try

                'Die (Neben)leitung=stromführend und soll enthalten sein!! (Anschluss Rechts)
                If Aus2 = SpannungL1 Then                               'Wenn a9 L1 Outlet =
                    If Aus1 = SpannungL2 Then                           'Kompensation in A8 (L2--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL2 Then                       'Kompensation in A10 (L2--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL2 Then                       'Kompensation in A11 (L2--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If
                ' Independent second block: A9 on L1 may feed one output on L2 and one on L3.
                If Aus2 = SpannungL1 Then                               'Wenn a9 L1 Outlet =
                    If Aus1 = SpannungL3 Then                           'Kompensation in A8 (L3--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL3 Then                       'Kompensation in A10 (L3--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL3 Then                       'Kompensation in A11 (L3--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If

                ' A9 on L2 with a partner on L1: A8 is tried first, then A10, then A11.
                If Aus2 = SpannungL2 Then                               'Wenn a9 L2 Outlet =
                    If Aus1 = SpannungL1 Then                           'Kompensation in A8 (L1--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL1 Then                       'Kompensation in A10 (L1--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL1 Then                       'Kompensation in A11 (L1--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If
                ' A9 on L2 with a partner on L3, checked even if the L1 block already copied.
                If Aus2 = SpannungL2 Then                               'Wenn a9 L2 Outlet =
                    If Aus1 = SpannungL3 Then                           'Kompensation in A8 (L3--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL3 Then                       'Kompensation in A10 (L3--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL3 Then                       'Kompensation in A11 (L3--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If

                ' A9 on L3 with a partner on L1.
                If Aus2 = SpannungL3 Then                               'Wenn a9 L3 Outlet =
                    If Aus1 = SpannungL1 Then                           'Kompensation in A8 (L1--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL1 Then                       'Kompensation in A10 (L1--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL1 Then                       'Kompensation in A11 (L1--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If
                ' A9 on L3 with a partner on L2. The A8, A10, A11 order within the block is the
                ' same as in every A9 block.
                If Aus2 = SpannungL3 Then                               'Wenn a9 L3 Outlet =
                    If Aus1 = SpannungL2 Then                           'Kompensation in A8 (L2--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus3 = SpannungL2 Then                       'Kompensation in A10 (L2--a10)
                        NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                    ElseIf Aus4 = SpannungL2 Then                       'Kompensation in A11 (L2--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                    End If
                End If

                '...end Neutralleiter
            Finally
                ' Cleared on every exit, including an exception from a rejected Value.
                Partner_Kopieren = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A10's counterpart of the A9 start handler. Aus3 is compared as A10's phase, and within each
    ''' block the candidates are tried in the order A9, A8, A11.
    ''' </summary>
    Private Sub NumericUpDown_AnMAA10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnMAA10.ValueChanged
        ' Example: start 30 shows 15.
        TextBox_AnVoltA10.Text = NumericUpDown_AnMAA10.Value / 2  'Angezeigter Strom der Stromquelle a10
        ' RadioButton_A10_eins plays the same role for A10 as the A9 option does for A9.
        If RadioButton_A10_eins.Checked = True Then
            ' Example: start 30 raises the end floor to 31. An end below that is lifted, which
            ' runs EndMAA10's handler and copies the range before this handler's own copy. When
            ' A9's or A11's handler assigns this start, the flag is set and only this floor and
            ' the display change.
            NumericUpDown_EndMAA10.Minimum = NumericUpDown_AnMAA10.Value + 1  'Für Messungen von 2AA_E4D (Werteüberlappung verhindern)
        Else
            ' Floor 1 again; the current end keeps its value.
            NumericUpDown_EndMAA10.Minimum = 1
        End If
        'Messung Leiterwiderstand des NEUTRALLEITERS:
        If RadioButton_L_N.Checked = False And Not Partner_Kopieren Then
            ' Set before the copies, so the A9 and A11 handlers raised by the assignments skip
            ' their copy blocks.
            Partner_Kopieren = True
            ' Finally clears the flag even when a target's Value setter throws.
            Try

                'Die (Neben)leitung=stromführend und soll enthalten sein!! (Anschluss Rechts)
                If Aus3 = SpannungL1 Then                               'Wenn a10 L1 Outlet =
                    ' A9 is checked first: with A9 and A8 both on L2, only A9 receives A10's
                    ' range.
                    If Aus2 = SpannungL2 Then                           'Kompensation in A9 (L2--a9)
                        ' Assigning A9's start runs A9's start handler under the set flag. That
                        ' handler may lift A9's end floor, and the next line then sets A9's end to
                        ' A10's end.
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus1 = SpannungL2 Then                       'Kompensation in A8 (L2--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus4 = SpannungL2 Then                       'Kompensation in A11 (L2--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                ' Second block for A10 on L1, looking for a partner on L3. It is independent of
                ' the block above, so two outputs can be updated.
                If Aus3 = SpannungL1 Then                               'Wenn a10 L1 Outlet =
                    If Aus2 = SpannungL3 Then                           'Kompensation in A9 (L3--a9)
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus1 = SpannungL3 Then                       'Kompensation in A8 (L3--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus4 = SpannungL3 Then                       'Kompensation in A11 (L3--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If

                ' A10 on L2: partners on L1 here, then on L3 in the next block.
                If Aus3 = SpannungL2 Then                               'Wenn a10 L2 Outlet =
                    If Aus2 = SpannungL1 Then                           'Kompensation in A9 (L1--a9)
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus1 = SpannungL1 Then                       'Kompensation in A8 (L1--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus4 = SpannungL1 Then                       'Kompensation in A11 (L1--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                ' A10 on L2 with a partner on L3.
                If Aus3 = SpannungL2 Then                               'Wenn a10 L2 Outlet =
                    If Aus2 = SpannungL3 Then                           'Kompensation in A9 (L3--a9)
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus1 = SpannungL3 Then                       'Kompensation in A8 (L3--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus4 = SpannungL3 Then                       'Kompensation in A11 (L3--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If

                ' A10 on L3: partners on L1 here, then on L2.
                If Aus3 = SpannungL3 Then                               'Wenn a10 L3 Outlet =
                    If Aus2 = SpannungL1 Then                           'Kompensation in A9 (L1--a9)
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus1 = SpannungL1 Then                       'Kompensation in A8 (L1--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus4 = SpannungL1 Then                       'Kompensation in A11 (L1--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If
                ' A10 on L3 with a partner on L2. If Aus3 matches none of the three phases, none
                ' of these blocks copies anything.
                If Aus3 = SpannungL3 Then                               'Wenn a10 L3 Outlet =
                    If Aus2 = SpannungL2 Then                           'Kompensation in A9 (L2--a9)
                        NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus1 = SpannungL2 Then                       'Kompensation in A8 (L2--a8)
                        NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                    ElseIf Aus4 = SpannungL2 Then                       'Kompensation in A11 (L2--a11)
                        NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                        NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                    End If
                End If

                '...end Neutralleiter
            Finally
                ' Cleared on every exit so that later user edits copy again.
                Partner_Kopieren = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Keeps output A10's voltage display current. When outputs are not measured against neutral,
    ''' it also pushes A10's start and end current to the output whose phase pairs with A10's
    ''' (Aus3). Each assignment raises the target's ValueChanged; while Partner_Kopieren is set,
    ''' that output's handler updates its own display and Minimum but copies nothing back.
    ''' </summary>
    Private Sub NumericUpDown_EndMAA10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA10.ValueChanged
        ' Example: end 31 shows 15.5. This is the same text as the implicit conversion used in the
        ' A9 handlers.
        TextBox_EndVoltA10.Text = CStr(NumericUpDown_EndMAA10.Value / 2)
        ' VB's And evaluates both operands. The copy runs only while RadioButton_L_N is unchecked
        ' and for a change that did not come from another output's copy.
        If (Not RadioButton_L_N.Checked) And Not Partner_Kopieren Then
            ' Set before any assignment so the partner handlers fired below update only their own
            ' displays and floors.
            Partner_Kopieren = True
            ' The Finally below clears the flag even if a copied value is rejected.
            Try
                ' Same phase table as the A10 start handler: partner order A9, A8, A11, with the
                ' two remaining phases checked in separate blocks.
                If (Aus3 = SpannungL1) Then
                    If (Aus2 = SpannungL2) Then
                        ' A9's start handler runs inside this assignment with the flag set; the
                        ' next line fixes A9's end.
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
                ' Independent second block for A10 on L1, looking for a partner on L3.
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
                ' A10 on L2 with a partner on L1.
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
                ' A10 on L2 with a partner on L3.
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
                ' A10 on L3 with a partner on L1.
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
                ' A10 on L3 with a partner on L2.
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
                ' Runs on every exit, so the flag never stays set after this handler.
                Partner_Kopieren = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A11's start handler. Aus4 is compared as A11's phase, and within each block A9 is tried
    ''' before A10, and A10 before A8.
    ''' </summary>
    Private Sub NumericUpDown_AnMAA11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnMAA11.ValueChanged
        ' Example: start 13 shows 6.5.
        TextBox_AnVoltA11.Text = CStr(NumericUpDown_AnMAA11.Value / 2)
        ' RadioButton_A11_eins chooses between the strict end floor and the fixed floor of 1.
        If Me.RadioButton_A11_eins.Checked = True Then
            ' Example: start 0 gives floor 1 and start 40 gives floor 41. An end below the new
            ' floor is lifted, which runs EndMAA11's handler, and that handler copies first if the
            ' flag is clear.
            NumericUpDown_EndMAA11.Minimum = NumericUpDown_AnMAA11.Value + 1
        Else
            ' Lowering the floor leaves the current end unchanged.
            NumericUpDown_EndMAA11.Minimum = 1
        End If
        ' The copy is skipped when RadioButton_L_N is checked or when this start was assigned by
        ' the A9 or A10 handler during its copy.
        If (Not RadioButton_L_N.Checked) And Not Partner_Kopieren Then
            ' Set before any assignment so the A9 and A10 handlers raised below skip their copies.
            Partner_Kopieren = True
            ' Finally clears the flag even if a target's Value setter throws on an out-of-range
            ' value.
            Try
                ' With A11 on L1 and A9 on L2, only A9 is updated here, even if A10 is also on L2.
                If (Aus4 = SpannungL1) Then
                    If (Aus2 = SpannungL2) Then
                        ' Start first, so the next line sets the target's end to A11's end after
                        ' any floor change.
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
                ' Independent second block for A11 on L1, looking for a partner on L3. A11's range
                ' can reach one output on each of the two other phases.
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

                ' A11 on L2 with a partner on L1.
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
                ' A11 on L2 with a partner on L3.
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
                ' A11 on L3 with a partner on L1.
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
                ' A11 on L3 with a partner on L2.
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
                ' Cleared on every exit from the Try.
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
        ' Example: end 40 shows 20. No floor is set here; the end's own Minimum is set only by the
        ' start handler.
        TextBox_EndVoltA11.Text = CStr(NumericUpDown_EndMAA11.Value / 2)
        ' Same gate as the start handler, so a change assigned by another output's copy only
        ' updates this display.
        If (Not RadioButton_L_N.Checked) And Not Partner_Kopieren Then
            ' Set before the copies so that nested handlers do not copy back.
            Partner_Kopieren = True
            ' Finally clears the flag even when an assignment below throws.
            Try
                ' Same phase table as the A11 start handler, so either A11 field updates the same
                ' partners.
                If (Aus4 = SpannungL1) Then
                    If (Aus2 = SpannungL2) Then
                        ' A9's own start handler runs here under the set flag; the next line sets
                        ' A9's end.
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
                ' Independent block for A11 on L1, looking for a partner on L3.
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

                ' A11 on L2 with a partner on L1.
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
                ' A11 on L2 with a partner on L3.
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
                ' A11 on L3 with a partner on L1.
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
                ' A11 on L3 with a partner on L2. If Aus4 matches no phase, this handler copies
                ' nothing.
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
                ' Cleared on every exit, so the next user edit on any of A9..A11 copies again.
                Partner_Kopieren = False
            End Try
        End If
    End Sub

End Class
