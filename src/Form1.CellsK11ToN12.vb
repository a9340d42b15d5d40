' Records a colour choice for each clicked grid cell from K11 through N12. Each handler reads
' which of the four radio buttons is checked, writes the matching code into that cell's value
' field, and paints the cell's background to match. The pairs are the same in every handler: 0
' with White for vacant, 1 with Red, 2 with Blue and 3 with Green. The radio buttons are the
' shared input and the per-cell value fields are the shared state, with BackColor as the visible
' copy of the stored number. No handler calls or depends on another, and each runs only when its
' own cell raises Click.
Imports Microsoft.VisualBasic
Imports System
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles only K11's Click, so sender and e go unused; the target cell is fixed by the method
    ''' body. The four tests are separate Ifs rather than ElseIf, so each is checked in turn, and if
    ''' several radios were checked at once the later branch would overwrite the earlier one, with
    ''' Green last.
    ''' </summary>
    Private Sub K11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K11.Click
        ' Vacant stores code 0 and paints White. Keep this pair identical in every handler so that
        ' the stored number and the shown colour never disagree between cells.
        If VacantRadio.Checked Then
            K11Value = 0
            K11.BackColor = Color.White
        End If
        ' Red stores code 1. The value is written before the colour, but both assignments sit in
        ' the same branch, so they always change together.
        If RedRadio.Checked Then
            K11Value = 1
            K11.BackColor = Color.Red
        End If
        ' Blue stores code 2. For example, with BlueRadio checked, a click on K11 fails the Vacant
        ' and Red tests, sets K11Value to 2, paints K11 Blue, and then fails the Green test.
        If BlueRadio.Checked Then
            K11Value = 2
            K11.BackColor = Color.Blue
        End If
        ' Green stores code 3. This is the last test, so in this handler it would override any
        ' earlier branch that also ran.
        If GreenRadio.Checked Then
            K11Value = 3
            K11.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for K12. If no radio is checked, all four tests fail and K12Value and its
    ''' colour keep whatever they held before the click.
    ''' </summary>
    Private Sub K12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K12.Click
        If VacantRadio.Checked Then
            K12Value = 0
            K12.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            K12Value = 1
            K12.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            K12Value = 2
            K12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            K12Value = 3
            K12.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for K13; a repeated click with the same radio checked writes the same value and
    ''' colour again, so it changes nothing visible.
    ''' </summary>
    Private Sub K13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K13.Click
        If VacantRadio.Checked Then
            K13Value = 0
            K13.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            K13Value = 1
            K13.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            K13Value = 2
            K13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            K13Value = 3
            K13.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for K14. A click only ever writes one of 0 to 3 into K14Value, so anything
    ''' reading it after a click sees a value in that range.
    ''' </summary>
    Private Sub K14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K14.Click
        If VacantRadio.Checked Then
            K14Value = 0
            K14.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            K14Value = 1
            K14.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            K14Value = 2
            K14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            K14Value = 3
            K14.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for K15; switching the checked radio between clicks recolours the cell, because
    ''' each click overwrites the previous code.
    ''' </summary>
    Private Sub K15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K15.Click
        If VacantRadio.Checked Then
            K15Value = 0
            K15.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            K15Value = 1
            K15.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            K15Value = 2
            K15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            K15Value = 3
            K15.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for K16, the last K cell handled here; handlers in this file continue with L1.
    ''' </summary>
    Private Sub K16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K16.Click
        If VacantRadio.Checked Then
            K16Value = 0
            K16.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            K16Value = 1
            K16.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            K16Value = 2
            K16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            K16Value = 3
            K16.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L1. The L and M cells in this file run from 1 to 16, and each has its own
    ''' handler and its own value field.
    ''' </summary>
    Private Sub L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.Click
        ' Clicking with Vacant checked resets L1 to 0 and White, which is how a coloured cell is
        ' cleared.
        If VacantRadio.Checked Then
            L1Value = 0
            L1.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L1Value = 1
            L1.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L1Value = 2
            L1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L1Value = 3
            L1.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L2. For example, with RedRadio checked, L2Value becomes 1 and L2 turns Red,
    ''' while the Blue and Green tests fail and leave that result in place.
    ''' </summary>
    Private Sub L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.Click
        If VacantRadio.Checked Then
            L2Value = 0
            L2.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L2Value = 1
            L2.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L2Value = 2
            L2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L2Value = 3
            L2.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L3; the handler reads only the radio buttons and never the current L3Value,
    ''' so the new state does not depend on the old one.
    ''' </summary>
    Private Sub L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3.Click
        If VacantRadio.Checked Then
            L3Value = 0
            L3.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L3Value = 1
            L3.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L3Value = 2
            L3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L3Value = 3
            L3.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L4. The Handles clause alone wires this method to L4, so renaming the
    ''' control means updating this clause as well.
    ''' </summary>
    Private Sub L4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L4.Click
        If VacantRadio.Checked Then
            L4Value = 0
            L4.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L4Value = 1
            L4.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L4Value = 2
            L4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L4Value = 3
            L4.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L5; the value field and the BackColor are set together here and in no other
    ''' method of this file.
    ''' </summary>
    Private Sub L5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L5.Click
        If VacantRadio.Checked Then
            L5Value = 0
            L5.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L5Value = 1
            L5.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L5Value = 2
            L5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L5Value = 3
            L5.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L6. If no radio is checked, the click is ignored and the cell keeps its
    ''' prior code and colour.
    ''' </summary>
    Private Sub L6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L6.Click
        If VacantRadio.Checked Then
            L6Value = 0
            L6.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L6Value = 1
            L6.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L6Value = 2
            L6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L6Value = 3
            L6.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L7; code 3 with Green, for instance, leaves L7Value at 3 until a later
    ''' click with another radio checked.
    ''' </summary>
    Private Sub L7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L7.Click
        If VacantRadio.Checked Then
            L7Value = 0
            L7.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L7Value = 1
            L7.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L7Value = 2
            L7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L7Value = 3
            L7.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L8. Any new colour choice would need a fifth If and a new code in this and
    ''' every other handler to stay consistent.
    ''' </summary>
    Private Sub L8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L8.Click
        If VacantRadio.Checked Then
            L8Value = 0
            L8.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L8Value = 1
            L8.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L8Value = 2
            L8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L8Value = 3
            L8.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L9; because the Ifs are independent, the order Vacant, Red, Blue, Green
    ''' decides which write lands last if more than one is true.
    ''' </summary>
    Private Sub L9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L9.Click
        If VacantRadio.Checked Then
            L9Value = 0
            L9.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L9Value = 1
            L9.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L9Value = 2
            L9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L9Value = 3
            L9.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L10. Blue, for instance, gives L10Value 2 and a Blue background, and
    ''' repeated Blue clicks keep it there.
    ''' </summary>
    Private Sub L10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L10.Click
        If VacantRadio.Checked Then
            L10Value = 0
            L10.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L10Value = 1
            L10.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L10Value = 2
            L10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L10Value = 3
            L10.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L11; sender is not checked, so this body assumes it was raised by L11
    ''' alone.
    ''' </summary>
    Private Sub L11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L11.Click
        If VacantRadio.Checked Then
            L11Value = 0
            L11.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L11Value = 1
            L11.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L11Value = 2
            L11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L11Value = 3
            L11.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L12. Only this method writes L12Value in this file, so any change to the
    ''' cell's stored state here goes through a click.
    ''' </summary>
    Private Sub L12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L12.Click
        If VacantRadio.Checked Then
            L12Value = 0
            L12.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L12Value = 1
            L12.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L12Value = 2
            L12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L12Value = 3
            L12.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L13; Vacant then Red on two clicks leaves L13Value at 1 and the cell Red.
    ''' </summary>
    Private Sub L13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L13.Click
        If VacantRadio.Checked Then
            L13Value = 0
            L13.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L13Value = 1
            L13.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L13Value = 2
            L13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L13Value = 3
            L13.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L14. The stored number, not the colour, is the state other code would read,
    ''' so the two must keep matching.
    ''' </summary>
    Private Sub L14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L14.Click
        If VacantRadio.Checked Then
            L14Value = 0
            L14.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L14Value = 1
            L14.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L14Value = 2
            L14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L14Value = 3
            L14.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L15; with GreenRadio checked, the first three tests fail and the final
    ''' branch sets 3 and Green.
    ''' </summary>
    Private Sub L15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L15.Click
        If VacantRadio.Checked Then
            L15Value = 0
            L15.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L15Value = 1
            L15.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L15Value = 2
            L15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L15Value = 3
            L15.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for L16, the last L cell; the handlers move on to the M cells next.
    ''' </summary>
    Private Sub L16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L16.Click
        If VacantRadio.Checked Then
            L16Value = 0
            L16.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            L16Value = 1
            L16.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            L16Value = 2
            L16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            L16Value = 3
            L16.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M1. Like every handler here, it acts on the click alone and needs no prior
    ''' setup beyond a radio being checked.
    ''' </summary>
    Private Sub M1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1.Click
        If VacantRadio.Checked Then
            M1Value = 0
            M1.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M1Value = 1
            M1.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M1Value = 2
            M1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M1Value = 3
            M1.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M2; a click with Red checked after Blue replaces code 2 with 1 and the Blue
    ''' background with Red.
    ''' </summary>
    Private Sub M2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2.Click
        If VacantRadio.Checked Then
            M2Value = 0
            M2.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M2Value = 1
            M2.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M2Value = 2
            M2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M2Value = 3
            M2.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M3. No ElseIf is used, so all four Checked properties are read on every
    ''' click, even after an earlier branch has run.
    ''' </summary>
    Private Sub M3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M3.Click
        If VacantRadio.Checked Then
            M3Value = 0
            M3.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M3Value = 1
            M3.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M3Value = 2
            M3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M3Value = 3
            M3.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M4; if none of the four radios is checked, M4 is left untouched.
    ''' </summary>
    Private Sub M4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M4.Click
        If VacantRadio.Checked Then
            M4Value = 0
            M4.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M4Value = 1
            M4.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M4Value = 2
            M4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M4Value = 3
            M4.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M5. Code 0 means vacant, so a freshly cleared cell and a White background
    ''' go together.
    ''' </summary>
    Private Sub M5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M5.Click
        If VacantRadio.Checked Then
            M5Value = 0
            M5.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M5Value = 1
            M5.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M5Value = 2
            M5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M5Value = 3
            M5.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M6; the colour choice is read at the moment of the click, so changing
    ''' radios afterwards does not affect cells already painted.
    ''' </summary>
    Private Sub M6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M6.Click
        If VacantRadio.Checked Then
            M6Value = 0
            M6.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M6Value = 1
            M6.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M6Value = 2
            M6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M6Value = 3
            M6.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M7. For example, with Green checked, M7Value goes to 3 and M7 turns Green
    ''' regardless of its earlier state.
    ''' </summary>
    Private Sub M7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M7.Click
        If VacantRadio.Checked Then
            M7Value = 0
            M7.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M7Value = 1
            M7.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M7Value = 2
            M7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M7Value = 3
            M7.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M8; this handler touches only M8 and its value field and leaves all other
    ''' cells alone.
    ''' </summary>
    Private Sub M8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M8.Click
        If VacantRadio.Checked Then
            M8Value = 0
            M8.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M8Value = 1
            M8.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M8Value = 2
            M8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M8Value = 3
            M8.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M9. Editing the numbers here without matching every other handler would let
    ''' the same colour stand for different codes on different cells.
    ''' </summary>
    Private Sub M9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M9.Click
        If VacantRadio.Checked Then
            M9Value = 0
            M9.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M9Value = 1
            M9.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M9Value = 2
            M9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M9Value = 3
            M9.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M10; Blue gives 2, and only a later click can change it.
    ''' </summary>
    Private Sub M10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M10.Click
        If VacantRadio.Checked Then
            M10Value = 0
            M10.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M10Value = 1
            M10.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M10Value = 2
            M10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M10Value = 3
            M10.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M11. Repeating a click with the same radio checked rewrites identical
    ''' values and is harmless.
    ''' </summary>
    Private Sub M11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M11.Click
        If VacantRadio.Checked Then
            M11Value = 0
            M11.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M11Value = 1
            M11.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M11Value = 2
            M11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M11Value = 3
            M11.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M12; the Vacant branch is the only way this handler sets M12 back to 0.
    ''' </summary>
    Private Sub M12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M12.Click
        If VacantRadio.Checked Then
            M12Value = 0
            M12.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M12Value = 1
            M12.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M12Value = 2
            M12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M12Value = 3
            M12.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M13. Red then Green over two clicks leaves M13Value at 3 and the cell
    ''' Green.
    ''' </summary>
    Private Sub M13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M13.Click
        If VacantRadio.Checked Then
            M13Value = 0
            M13.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M13Value = 1
            M13.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M13Value = 2
            M13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M13Value = 3
            M13.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M14; the value and colour writes share each branch, so they cannot drift
    ''' apart within one click.
    ''' </summary>
    Private Sub M14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M14.Click
        If VacantRadio.Checked Then
            M14Value = 0
            M14.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M14Value = 1
            M14.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M14Value = 2
            M14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M14Value = 3
            M14.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M15. The four radios are read fresh on every call, and no result from an
    ''' earlier click is cached.
    ''' </summary>
    Private Sub M15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M15.Click
        If VacantRadio.Checked Then
            M15Value = 0
            M15.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M15Value = 1
            M15.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M15Value = 2
            M15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M15Value = 3
            M15.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for M16, the last M cell; the N cells follow, starting at N1.
    ''' </summary>
    Private Sub M16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M16.Click
        If VacantRadio.Checked Then
            M16Value = 0
            M16.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            M16Value = 1
            M16.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            M16Value = 2
            M16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            M16Value = 3
            M16.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N1. The N cells in this file stop at N12, unlike the full 1 to 16 of L and
    ''' M.
    ''' </summary>
    Private Sub N1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N1.Click
        If VacantRadio.Checked Then
            N1Value = 0
            N1.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N1Value = 1
            N1.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N1Value = 2
            N1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N1Value = 3
            N1.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N2; with Blue checked, N2Value becomes 2 and N2 is painted Blue.
    ''' </summary>
    Private Sub N2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N2.Click
        If VacantRadio.Checked Then
            N2Value = 0
            N2.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N2Value = 1
            N2.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N2Value = 2
            N2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N2Value = 3
            N2.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N3. An unchecked set of radios leaves N3 exactly as it was.
    ''' </summary>
    Private Sub N3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N3.Click
        If VacantRadio.Checked Then
            N3Value = 0
            N3.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N3Value = 1
            N3.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N3Value = 2
            N3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N3Value = 3
            N3.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N4; the handler holds no local state, and everything it changes lives in
    ''' N4Value and N4's BackColor.
    ''' </summary>
    Private Sub N4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N4.Click
        If VacantRadio.Checked Then
            N4Value = 0
            N4.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N4Value = 1
            N4.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N4Value = 2
            N4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N4Value = 3
            N4.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N5. Vacant then Vacant again keeps N5 at 0 and White.
    ''' </summary>
    Private Sub N5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N5.Click
        If VacantRadio.Checked Then
            N5Value = 0
            N5.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N5Value = 1
            N5.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N5Value = 2
            N5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N5Value = 3
            N5.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N6; the later Green test would win over Red if both radios were somehow
    ''' checked.
    ''' </summary>
    Private Sub N6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N6.Click
        If VacantRadio.Checked Then
            N6Value = 0
            N6.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N6Value = 1
            N6.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N6Value = 2
            N6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N6Value = 3
            N6.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N7. Its only effect is to overwrite N7Value and the cell colour with the
    ''' currently chosen pair.
    ''' </summary>
    Private Sub N7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N7.Click
        If VacantRadio.Checked Then
            N7Value = 0
            N7.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N7Value = 1
            N7.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N7Value = 2
            N7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N7Value = 3
            N7.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N8; Red gives 1 and a Red background, replacing whatever the cell showed.
    ''' </summary>
    Private Sub N8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N8.Click
        If VacantRadio.Checked Then
            N8Value = 0
            N8.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N8Value = 1
            N8.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N8Value = 2
            N8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N8Value = 3
            N8.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N9. Code 3 and Green, for example, persist until another click on N9.
    ''' </summary>
    Private Sub N9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N9.Click
        If VacantRadio.Checked Then
            N9Value = 0
            N9.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N9Value = 1
            N9.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N9Value = 2
            N9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N9Value = 3
            N9.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N10; like the others, it runs only when N10 raises Click.
    ''' </summary>
    Private Sub N10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N10.Click
        If VacantRadio.Checked Then
            N10Value = 0
            N10.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N10Value = 1
            N10.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N10Value = 2
            N10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N10Value = 3
            N10.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N11. The Handles clause, not the method name, is what binds this code to
    ''' the N11 control.
    ''' </summary>
    Private Sub N11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N11.Click
        If VacantRadio.Checked Then
            N11Value = 0
            N11.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N11Value = 1
            N11.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N11Value = 2
            N11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N11Value = 3
            N11.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for N12, the last cell handled in this file; it keeps the same 0 to 3 codes and
    ''' colours as every handler above.
    ''' </summary>
    Private Sub N12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N12.Click
        If VacantRadio.Checked Then
            N12Value = 0
            N12.BackColor = Color.White
        End If
        If RedRadio.Checked Then
            N12Value = 1
            N12.BackColor = Color.Red
        End If
        If BlueRadio.Checked Then
            N12Value = 2
            N12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked Then
            N12Value = 3
            N12.BackColor = Color.Green
        End If
    End Sub

End Class
