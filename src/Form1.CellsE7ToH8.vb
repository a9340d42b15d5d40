' Each click on one of fifty grid controls copies the colour choice currently set in the four
' radio buttons into that control. The handler stores the matching code in the control's own Value
' field: Vacant is 0, Red 1, Blue 2 and Green 3. It also paints the control's BackColor White,
' Red, Blue or Green. The only shared input is the four radio buttons, and each handler writes
' only its own field and control, so clicks may come in any order. A control keeps its code and
' colour until it is clicked again. Every branch sets the field and the colour together, so the
' stored code and the visible colour stay in step.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The four tests are separate If blocks, not ElseIf, so all four are evaluated on every click.
    ''' If more than one radio were checked, the last true test wins for both E7Value and the
    ''' colour, since Green is tested after Blue, Red and Vacant.
    ''' </summary>
    Private Sub E7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7.Click
        ' When no radio button is checked, none of the four blocks runs, and E7 keeps whatever
        ' code and colour it had before the click.
        If VacantRadio.Checked = True Then

            ' Code 0 is paired with White, so a control cleared this way holds the same code
            ' whichever control it is.
            E7Value = 0

            E7.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            ' Example: with Red selected, clicking E7 sets E7Value = 1 and the background to red.
            ' Clicking again repeats the same two writes, so further clicks change nothing.
            E7Value = 1

            E7.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E7Value = 2

            E7.BackColor = Color.Blue

        End If

        ' Green is checked last, so it overrides any earlier branch that also matched.
        If GreenRadio.Checked = True Then

            E7Value = 3

            E7.BackColor = Color.Green

        End If


    End Sub

    ''' <summary>
    ''' The method is bound to E8 alone by its Handles clause and names E8 directly, so sender and e
    ''' are not used.
    ''' </summary>
    Private Sub E8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E8.Click
        ' Example: Blue is selected and E8 was Red (1). The Vacant and Red tests fail, the Blue
        ' test sets E8Value = 2 and paints it blue, and the Green test fails, so E8 ends at 2 and
        ' blue.
        If VacantRadio.Checked = True Then

            E8Value = 0

            E8.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E8Value = 1

            E8.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E8Value = 2

            E8.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E8Value = 3

            E8.BackColor = Color.Green

        End If

    End Sub

    ''' <summary>
    ''' E9's previous code is never read; any checked radio simply overwrites it, so a red E9 can go
    ''' straight to blue or back to vacant.
    ''' </summary>
    Private Sub E9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E9.Click
        ' Selecting Vacant is the only path in this handler that puts E9 back to 0 and White.
        If VacantRadio.Checked = True Then

            E9Value = 0

            E9.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E9Value = 1

            E9.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E9Value = 2

            E9.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E9Value = 3

            E9.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' The result depends only on which radio is checked at the moment of the click, not on E10's
    ''' current colour or on any other control.
    ''' </summary>
    Private Sub E10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10.Click
        If VacantRadio.Checked = True Then

            E10Value = 0

            E10.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E10Value = 1

            E10.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E10Value = 2

            E10.BackColor = Color.Blue

        End If

        ' Example: with Green selected, the first three tests are false and leave E10 untouched,
        ' then this block sets E10Value = 3 and Color.Green.
        If GreenRadio.Checked = True Then

            E10Value = 3

            E10.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' The code-to-colour pairing must match every other handler. Giving Blue a code other than 2
    ''' here alone would make E11 store a different number from the other controls for the same
    ''' colour.
    ''' </summary>
    Private Sub E11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11.Click
        If VacantRadio.Checked = True Then

            E11Value = 0

            E11.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E11Value = 1

            E11.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E11Value = 2

            E11.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E11Value = 3

            E11.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' In each branch the field is assigned before BackColor. Neither statement reads the other, so
    ''' swapping them would not change E12's final state.
    ''' </summary>
    Private Sub E12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12.Click
        If VacantRadio.Checked = True Then

            E12Value = 0

            E12.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E12Value = 1

            E12.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E12Value = 2

            E12.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E12Value = 3

            E12.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Changing the radio selection by itself does not alter E13; the selection is copied only when
    ''' E13 is clicked.
    ''' </summary>
    Private Sub E13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13.Click
        If VacantRadio.Checked = True Then

            E13Value = 0

            E13.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E13Value = 1

            E13.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E13Value = 2

            E13.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E13Value = 3

            E13.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' The four codes run from 0 to 3, and E14Value is never given any other number by this
    ''' handler.
    ''' </summary>
    Private Sub E14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14.Click
        ' Example sequence: click E14 with Red selected, then with Vacant selected. E14Value goes
        ' 1 and then 0, and the background goes red and then white.
        If VacantRadio.Checked = True Then

            E14Value = 0

            E14.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E14Value = 1

            E14.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E14Value = 2

            E14.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E14Value = 3

            E14.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Clicking E15 writes only E15Value and E15.BackColor; neighbouring controls such as E14 or
    ''' E16 are left as they were.
    ''' </summary>
    Private Sub E15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E15.Click
        If VacantRadio.Checked = True Then

            E15Value = 0

            E15.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E15Value = 1

            E15.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E15Value = 2

            E15.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E15Value = 3

            E15.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' E16 follows the same four-way mapping. A fifth colour would need a new If block with its own
    ''' code here and in every other handler.
    ''' </summary>
    Private Sub E16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E16.Click
        ' Each block both tests its radio and writes the result, so the blocks can be reordered
        ' only if the last-wins precedence for several checked radios is kept in mind.
        If VacantRadio.Checked = True Then

            E16Value = 0

            E16.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            E16Value = 1

            E16.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            E16Value = 2

            E16.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            E16Value = 3

            E16.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' F1 is handled exactly like the E controls. Example: with nothing checked, an F1 that was 2
    ''' and blue stays 2 and blue after the click.
    ''' </summary>
    Private Sub F1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1.Click
        If VacantRadio.Checked = True Then

            F1Value = 0

            F1.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F1Value = 1

            F1.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F1Value = 2

            F1.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F1Value = 3

            F1.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Both writes happen inside the same branch, so this handler never leaves F2Value and F2's
    ''' background disagreeing when it returns.
    ''' </summary>
    Private Sub F2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F2.Click
        If VacantRadio.Checked = True Then

            F2Value = 0

            F2.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F2Value = 1

            F2.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F2Value = 2

            F2.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F2Value = 3

            F2.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Vacant is selected and F3 is 3 and green. The first block sets F3Value = 0 and
    ''' White, and the later three tests are false, so F3 ends vacant.
    ''' </summary>
    Private Sub F3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F3.Click
        If VacantRadio.Checked = True Then

            F3Value = 0

            F3.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F3Value = 1

            F3.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F3Value = 2

            F3.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F3Value = 3

            F3.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' A click with the same colour F4 already has performs the same assignments again and leaves
    ''' F4Value unchanged.
    ''' </summary>
    Private Sub F4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4.Click
        If VacantRadio.Checked = True Then

            F4Value = 0

            F4.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F4Value = 1

            F4.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F4Value = 2

            F4.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F4Value = 3

            F4.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Only the Checked state of the radios is read, so F5's result does not depend on the order in
    ''' which the radios were selected beforehand.
    ''' </summary>
    Private Sub F5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F5.Click
        If VacantRadio.Checked = True Then

            F5Value = 0

            F5.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F5Value = 1

            F5.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F5Value = 2

            F5.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F5Value = 3

            F5.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: selecting Red and clicking F6 gives F6Value = 1 and red, whatever value F6 held
    ''' before.
    ''' </summary>
    Private Sub F6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F6.Click
        If VacantRadio.Checked = True Then

            F6Value = 0

            F6.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F6Value = 1

            F6.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F6Value = 2

            F6.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F6Value = 3

            F6.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' F7 stores one of four integers, and the background colour is chosen purely from the same
    ''' test as that integer.
    ''' </summary>
    Private Sub F7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F7.Click
        If VacantRadio.Checked = True Then

            F7Value = 0

            F7.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F7Value = 1

            F7.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F7Value = 2

            F7.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F7Value = 3

            F7.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' A click on F8 performs four comparisons against True. Only branches whose radio is checked
    ''' write anything, so with a single checked radio exactly one field assignment and one colour
    ''' assignment happen.
    ''' </summary>
    Private Sub F8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F8.Click
        If VacantRadio.Checked = True Then

            F8Value = 0

            F8.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F8Value = 1

            F8.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F8Value = 2

            F8.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F8Value = 3

            F8.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Blue selected: F9Value becomes 2 and the background Color.Blue. Clicking F9 with
    ''' Green afterwards raises it to 3 and green.
    ''' </summary>
    Private Sub F9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F9.Click
        If VacantRadio.Checked = True Then

            F9Value = 0

            F9.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F9Value = 1

            F9.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F9Value = 2

            F9.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F9Value = 3

            F9.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' F10 can move between any two of the four states in one click; no intermediate state is
    ''' required.
    ''' </summary>
    Private Sub F10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F10.Click
        If VacantRadio.Checked = True Then

            F10Value = 0

            F10.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F10Value = 1

            F10.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F10Value = 2

            F10.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F10Value = 3

            F10.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' If a new colour code is added elsewhere, F11 will not produce it until a matching If block
    ''' is added here too.
    ''' </summary>
    Private Sub F11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F11.Click
        If VacantRadio.Checked = True Then

            F11Value = 0

            F11.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F11Value = 1

            F11.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F11Value = 2

            F11.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F11Value = 3

            F11.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' F12's handler has no return value; its whole effect is the two assignments made in whichever
    ''' branch matches.
    ''' </summary>
    Private Sub F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F12.Click
        If VacantRadio.Checked = True Then

            F12Value = 0

            F12.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F12Value = 1

            F12.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F12Value = 2

            F12.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F12Value = 3

            F12.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Vacant then Green: F13Value goes 0 and then 3, with white and then green.
    ''' </summary>
    Private Sub F13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F13.Click
        If VacantRadio.Checked = True Then

            F13Value = 0

            F13.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F13Value = 1

            F13.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F13Value = 2

            F13.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F13Value = 3

            F13.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' The same four radios drive every handler, so changing which radio is checked changes what
    ''' the next click on F14, or on any other control, will write.
    ''' </summary>
    Private Sub F14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F14.Click
        If VacantRadio.Checked = True Then

            F14Value = 0

            F14.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F14Value = 1

            F14.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F14Value = 2

            F14.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F14Value = 3

            F14.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Clicking F15 with no radio checked is a no-op, not a reset. Only an explicit Vacant
    ''' selection writes 0.
    ''' </summary>
    Private Sub F15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F15.Click
        If VacantRadio.Checked = True Then

            F15Value = 0

            F15.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F15Value = 1

            F15.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F15Value = 2

            F15.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F15Value = 3

            F15.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' F16 ends the F series. Its blocks mirror F1's exactly, including the order Vacant, Red,
    ''' Blue, Green that decides precedence.
    ''' </summary>
    Private Sub F16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F16.Click
        ' Example: Red selected, F16 was 0 and white. This test fails and the Red block sets 1 and
        ' red.
        If VacantRadio.Checked = True Then

            F16Value = 0

            F16.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            F16Value = 1

            F16.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            F16Value = 2

            F16.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            F16Value = 3

            F16.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' G1 stores codes in the same 0 to 3 range, so its value can be compared directly with any E
    ''' or F value.
    ''' </summary>
    Private Sub G1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1.Click
        If VacantRadio.Checked = True Then

            G1Value = 0

            G1.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G1Value = 1

            G1.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G1Value = 2

            G1.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G1Value = 3

            G1.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Green selected and G2 was 1 and red. Only the last block runs, leaving G2Value = 3
    ''' and a green background.
    ''' </summary>
    Private Sub G2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2.Click
        If VacantRadio.Checked = True Then

            G2Value = 0

            G2.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G2Value = 1

            G2.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G2Value = 2

            G2.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G2Value = 3

            G2.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Because each write targets G3 by name, copying this handler for a new control requires
    ''' renaming both the field and the control in all four blocks.
    ''' </summary>
    Private Sub G3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3.Click
        If VacantRadio.Checked = True Then

            G3Value = 0

            G3.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G3Value = 1

            G3.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G3Value = 2

            G3.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G3Value = 3

            G3.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' A mismatched rename is easy to miss when copying this handler: writing G4Value with another
    ''' control's BackColor would break the pairing between code and colour for both controls.
    ''' </summary>
    Private Sub G4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4.Click
        If VacantRadio.Checked = True Then

            G4Value = 0

            G4.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G4Value = 1

            G4.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G4Value = 2

            G4.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G4Value = 3

            G4.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Blue selected twice in a row on G5. The first click gives 2 and blue, and the
    ''' second repeats the same result.
    ''' </summary>
    Private Sub G5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5.Click
        If VacantRadio.Checked = True Then

            G5Value = 0

            G5.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G5Value = 1

            G5.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G5Value = 2

            G5.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G5Value = 3

            G5.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' G6's previous background is never consulted, so a colour set on G6 by any other means is
    ''' replaced on the next click whenever some radio is checked.
    ''' </summary>
    Private Sub G6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6.Click
        If VacantRadio.Checked = True Then

            G6Value = 0

            G6.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G6Value = 1

            G6.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G6Value = 2

            G6.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G6Value = 3

            G6.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Selecting Vacant and clicking G7 is the way to return it to 0 and White.
    ''' </summary>
    Private Sub G7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G7.Click
        If VacantRadio.Checked = True Then

            G7Value = 0

            G7.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G7Value = 1

            G7.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G7Value = 2

            G7.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G7Value = 3

            G7.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: nothing checked and G8 at 3 and green. All four tests fail and G8 stays 3 and
    ''' green.
    ''' </summary>
    Private Sub G8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G8.Click
        If VacantRadio.Checked = True Then

            G8Value = 0

            G8.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G8Value = 1

            G8.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G8Value = 2

            G8.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G8Value = 3

            G8.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' G9 responds only to its own Click event; clicking G8 or G10 never runs this code.
    ''' </summary>
    Private Sub G9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G9.Click
        If VacantRadio.Checked = True Then

            G9Value = 0

            G9.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G9Value = 1

            G9.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G9Value = 2

            G9.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G9Value = 3

            G9.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' The BackColor values come from the standard named System.Drawing colours, so each stored
    ''' code always maps to one exact colour.
    ''' </summary>
    Private Sub G10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G10.Click
        If VacantRadio.Checked = True Then

            G10Value = 0

            G10.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G10Value = 1

            G10.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G10Value = 2

            G10.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G10Value = 3

            G10.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Red selected: G11Value = 1 and red. Switching to Vacant and clicking again gives 0
    ''' and white.
    ''' </summary>
    Private Sub G11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G11.Click
        If VacantRadio.Checked = True Then

            G11Value = 0

            G11.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G11Value = 1

            G11.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G11Value = 2

            G11.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G11Value = 3

            G11.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' G12 shares the last-wins rule. With both Red and Blue somehow checked, the Blue block runs
    ''' after the Red one, and G12 ends at 2 and blue.
    ''' </summary>
    Private Sub G12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G12.Click
        If VacantRadio.Checked = True Then

            G12Value = 0

            G12.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G12Value = 1

            G12.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G12Value = 2

            G12.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G12Value = 3

            G12.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' The handler writes only the current choice and keeps no count of clicks, so G13 holds just
    ''' its latest code.
    ''' </summary>
    Private Sub G13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G13.Click
        If VacantRadio.Checked = True Then

            G13Value = 0

            G13.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G13Value = 1

            G13.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G13Value = 2

            G13.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G13Value = 3

            G13.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Green selected and G14 was 0. The field becomes 3 and the background green in the
    ''' last block.
    ''' </summary>
    Private Sub G14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G14.Click
        If VacantRadio.Checked = True Then

            G14Value = 0

            G14.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G14Value = 1

            G14.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G14Value = 2

            G14.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G14Value = 3

            G14.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' G15's four blocks must keep the same codes as the rest, because the code alone is what
    ''' distinguishes the colours in the Value field.
    ''' </summary>
    Private Sub G15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G15.Click
        If VacantRadio.Checked = True Then

            G15Value = 0

            G15.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G15Value = 1

            G15.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G15Value = 2

            G15.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G15Value = 3

            G15.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' G16 closes the G series. Like the others, it leaves its state untouched when no radio is
    ''' checked.
    ''' </summary>
    Private Sub G16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G16.Click
        If VacantRadio.Checked = True Then

            G16Value = 0

            G16.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            G16Value = 1

            G16.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            G16Value = 2

            G16.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            G16Value = 3

            G16.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' H1 starts the H series with the identical mapping. Example: Blue selected gives H1Value = 2
    ''' and blue.
    ''' </summary>
    Private Sub H1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H1.Click
        If VacantRadio.Checked = True Then

            H1Value = 0

            H1.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H1Value = 1

            H1.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H1Value = 2

            H1.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H1Value = 3

            H1.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' A click on H2 replaces both the field and the background in one event, so any code that
    ''' reads H2Value afterwards sees the colour just shown.
    ''' </summary>
    Private Sub H2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H2.Click
        If VacantRadio.Checked = True Then

            H2Value = 0

            H2.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H2Value = 1

            H2.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H2Value = 2

            H2.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H2Value = 3

            H2.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Vacant selected and H3 at 1 and red. The first block sets 0 and white, and nothing
    ''' later runs.
    ''' </summary>
    Private Sub H3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H3.Click
        If VacantRadio.Checked = True Then

            H3Value = 0

            H3.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H3Value = 1

            H3.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H3Value = 2

            H3.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H3Value = 3

            H3.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' H4 accepts any of the four states at any time; there is no rule against recolouring an
    ''' already coloured control.
    ''' </summary>
    Private Sub H4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H4.Click
        If VacantRadio.Checked = True Then

            H4Value = 0

            H4.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H4Value = 1

            H4.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H4Value = 2

            H4.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H4Value = 3

            H4.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' With Green and Vacant both checked, the Vacant block would set H5 to 0, and the Green block
    ''' would then overwrite it with 3 and green.
    ''' </summary>
    Private Sub H5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H5.Click
        If VacantRadio.Checked = True Then

            H5Value = 0

            H5.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H5Value = 1

            H5.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H5Value = 2

            H5.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H5Value = 3

            H5.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' Example: Red selected: H6Value = 1 and red. A later click with nothing checked leaves 1 and
    ''' red in place.
    ''' </summary>
    Private Sub H6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H6.Click
        If VacantRadio.Checked = True Then

            H6Value = 0

            H6.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H6Value = 1

            H6.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H6Value = 2

            H6.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H6Value = 3

            H6.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' H7 uses the same four-branch pattern. Keeping all fifty handlers aligned matters, because
    ''' the shared radio buttons are meant to mean the same colour everywhere.
    ''' </summary>
    Private Sub H7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H7.Click
        If VacantRadio.Checked = True Then

            H7Value = 0

            H7.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H7Value = 1

            H7.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H7Value = 2

            H7.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H7Value = 3

            H7.BackColor = Color.Green

        End If
    End Sub

    ''' <summary>
    ''' H8 is the last handler here. Example: Blue selected gives H8Value = 2 and blue, and Green
    ''' afterwards gives 3 and green.
    ''' </summary>
    Private Sub H8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H8.Click
        If VacantRadio.Checked = True Then

            H8Value = 0

            H8.BackColor = Color.White

        End If

        If RedRadio.Checked = True Then

            H8Value = 1

            H8.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then

            H8Value = 2

            H8.BackColor = Color.Blue

        End If

        ' Green is tested last in H8 too, so it decides the result whenever its radio is checked.
        If GreenRadio.Checked = True Then

            H8Value = 3

            H8.BackColor = Color.Green

        End If

    End Sub

End Class
