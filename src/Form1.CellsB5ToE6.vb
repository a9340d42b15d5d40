' Lets the user paint a grid of cell controls by first checking one of four radio buttons and then
' clicking cells. Each click handler reads VacantRadio, RedRadio, BlueRadio and GreenRadio at the
' moment of the click. It stores a code from 0 to 3 in the clicked cell's own Value field and sets
' that control's BackColor to match: 0 White, 1 Red, 2 Blue, 3 Green. The four radios are the only
' state the handlers share, and each handler writes only its own control and field, so cells can
' be clicked in any order. The mapping is written out separately in every handler, so a change to
' it has to be made in all of them together.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when B5 is clicked. The Handles clause binds it to B5 alone and neither sender nor e is
    ''' read, so the control and field it updates are fixed by name rather than looked up at run
    ''' time.
    ''' </summary>
    Private Sub B5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B5.Click
        ' Assign Qing Slots For Activator 1
        If VacantRadio.Checked = True Then
            ' Vacant stores 0 and paints the cell White, so a cleared cell shows white whatever
            ' color it had before.
            B5Value = 0
            B5.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B5Value = 1
            B5.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B5Value = 2
            B5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' The four checks are separate If blocks rather than ElseIf, so if several radios were
            ' checked the last match would win: green overrides blue, red and vacant.
            B5Value = 3
            B5.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Writes B6Value and B6 in the same way. Example: with BlueRadio checked, a click leaves
    ''' B6Value = 2 and B6 blue; a later click with VacantRadio checked resets it to 0 and White.
    ''' </summary>
    Private Sub B6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B6.Click
        ' Assign Qing Slots For Activator 2
        If VacantRadio.Checked = True Then
            B6Value = 0
            B6.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Value and color are set in the same block, so after this handler runs B6's color
            ' always matches the stored code.
            B6Value = 1
            B6.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B6Value = 2
            B6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B6Value = 3
            B6.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' If none of the four radios is checked, no block runs, and B7Value and B7's color keep
    ''' whatever they held before the click.
    ''' </summary>
    Private Sub B7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B7.Click
        ' Assign Qing Slots For Activator 5
        If VacantRadio.Checked = True Then
            B7Value = 0
            B7.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red is code 1. Changing this number here without changing the sibling handlers would
            ' give the same color two different codes across cells.
            B7Value = 1
            B7.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B7Value = 2
            B7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B7Value = 3
            B7.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Clicking B8 again with the same radio checked rewrites the same value and color, so repeated
    ''' clicks change nothing.
    ''' </summary>
    Private Sub B8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B8.Click
        ' Assign Qing Slots For Activator 6
        If VacantRadio.Checked = True Then
            B8Value = 0
            B8.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B8Value = 1
            B8.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue is code 2. The radios are read only at click time, so switching radios later
            ' does not repaint B8 until it is clicked again.
            B8Value = 2
            B8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B8Value = 3
            B8.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' When the four radios share one container, Windows Forms lets only one of them be checked at
    ''' a time, so in that layout exactly one of these blocks runs per click.
    ''' </summary>
    Private Sub B9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B9.Click
        ' Assign Qing Slots For Activator 11
        If VacantRadio.Checked = True Then
            B9Value = 0
            B9.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B9Value = 1
            B9.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B9Value = 2
            B9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green, code 3, is the highest value written here; through this handler B9Value only
            ' ever receives 0, 1, 2 or 3.
            B9Value = 3
            B9.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Comparing Checked to True gives the same result as testing Checked directly; the explicit
    ''' form is kept consistent across every handler.
    ''' </summary>
    Private Sub B10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B10.Click
        ' Assign Qing Slots For Activator 12
        If VacantRadio.Checked = True Then
            ' Code 0 pairs with White, and B10Value and B10.BackColor are always updated as a
            ' pair.
            B10Value = 0
            B10.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B10Value = 1
            B10.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B10Value = 2
            B10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B10Value = 3
            B10.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Only B11Value and B11 are touched, so this cell's state does not depend on any other cell in
    ''' the grid.
    ''' </summary>
    Private Sub B11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B11.Click
        ' Assign Qing Slots For Activator 15
        If VacantRadio.Checked = True Then
            B11Value = 0
            B11.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B11Value = 1
            B11.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B11Value = 2
            B11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Worked precedence case: with RedRadio and GreenRadio both checked, the red block
            ' first sets 1 and Red, then this block overwrites them with 3 and Green.
            B11Value = 3
            B11.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The new code comes from the current radio, not from B12's previous value, so a click always
    ''' overwrites rather than cycling through the colors.
    ''' </summary>
    Private Sub B12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B12.Click
        ' Assign Qing Slots For Activator 16
        If VacantRadio.Checked = True Then
            B12Value = 0
            B12.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B12Value = 1
            B12.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue, code 2, follows the same ordering used by every handler in this file.
            B12Value = 2
            B12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B12Value = 3
            B12.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' A new color would need its own radio check and code added here and in every sibling handler;
    ''' otherwise clicks on B13 would leave that choice unhandled.
    ''' </summary>
    Private Sub B13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B13.Click
        ' Assign Qing Slots For Activator 19
        If VacantRadio.Checked = True Then
            B13Value = 0
            B13.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red stores 1 before painting, so code and color stay in step.
            B13Value = 1
            B13.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B13Value = 2
            B13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B13Value = 3
            B13.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Clicking with VacantRadio checked clears the cell: B14Value returns to 0 and the control
    ''' turns White.
    ''' </summary>
    Private Sub B14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B14.Click
        ' Assign Qing Slots For Activator 20
        If VacantRadio.Checked = True Then
            B14Value = 0
            B14.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B14Value = 1
            B14.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue stores 2, so B14 uses the same code as every other cell painted blue.
            B14Value = 2
            B14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B14Value = 3
            B14.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The handler makes no check of B15's current value, so any code can be replaced by any other
    ''' in a single click.
    ''' </summary>
    Private Sub B15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B15.Click
        ' Assign Qing Slots For Activator 23
        If VacantRadio.Checked = True Then
            B15Value = 0
            B15.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B15Value = 1
            B15.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B15Value = 2
            B15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green stores 3, the last block in the order, so it takes effect even if an earlier
            ' block also matched.
            B15Value = 3
            B15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' No validation or confirmation occurs here; the result depends entirely on the radio state
    ''' when the click arrives.
    ''' </summary>
    Private Sub B16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B16.Click
        ' Assign Qing Slots For Activator 24
        If VacantRadio.Checked = True Then
            ' B16Value becomes 0 here. Any value 0 through 3 can be reached from any other in one
            ' click.
            B16Value = 0
            B16.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            B16Value = 1
            B16.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            B16Value = 2
            B16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            B16Value = 3
            B16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The C column handlers repeat the B pattern exactly; only the target control and its Value
    ''' field differ, here C1 and C1Value.
    ''' </summary>
    Private Sub C1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1.Click
        ' Assign Qing Slots For Activator 3
        If VacantRadio.Checked = True Then
            C1Value = 0
            C1.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red, code 1, paints C1 red in the same step the code is written.
            C1Value = 1
            C1.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C1Value = 2
            C1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C1Value = 3
            C1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Selecting a radio and clicking C2 is the only way this handler changes C2Value; its starting
    ''' value is not set here.
    ''' </summary>
    Private Sub C2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C2.Click
        ' Assign Qing Slots For Activator 4
        If VacantRadio.Checked = True Then
            C2Value = 0
            C2.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C2Value = 1
            C2.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Example: BlueRadio checked, click C2, giving C2Value = 2 and a blue background.
            C2Value = 2
            C2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C2Value = 3
            C2.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' If no radio is checked when C3 is clicked, all four conditions are false and nothing
    ''' changes.
    ''' </summary>
    Private Sub C3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3.Click
        ' Assign Qing Slots For Activator 7
        If VacantRadio.Checked = True Then
            ' Vacant resets C3Value to 0 and restores the White background.
            C3Value = 0
            C3.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C3Value = 1
            C3.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C3Value = 2
            C3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C3Value = 3
            C3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C4 follows the same order of checks, vacant, red, blue, green, so green has the final say
    ''' when several are true.
    ''' </summary>
    Private Sub C4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C4.Click
        ' Assign Qing Slots For Activator 8
        If VacantRadio.Checked = True Then
            C4Value = 0
            C4.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C4Value = 1
            C4.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C4Value = 2
            C4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Code 3 and Green are written together, so C4 never shows green with a different
            ' stored code through this handler.
            C4Value = 3
            C4.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Handles C5 only. Clicks arrive on the UI thread one at a time, so two runs of this handler
    ''' do not overlap.
    ''' </summary>
    Private Sub C5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5.Click
        ' Assign Qing Slots For Activator 9
        If VacantRadio.Checked = True Then
            C5Value = 0
            C5.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red stores 1; a repeat click with RedRadio still checked writes the same values
            ' again.
            C5Value = 1
            C5.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C5Value = 2
            C5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C5Value = 3
            C5.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C6 keeps its code and color until it is clicked again; changing the radio selection alone
    ''' does not affect it.
    ''' </summary>
    Private Sub C6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C6.Click
        ' Assign Qing Slots For Activator 10
        If VacantRadio.Checked = True Then
            C6Value = 0
            C6.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C6Value = 1
            C6.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C6Value = 2
            C6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green is the highest code, 3.
            C6Value = 3
            C6.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The code written for C7 depends only on which radio is checked, never on which cell was
    ''' clicked before it.
    ''' </summary>
    Private Sub C7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C7.Click
        ' Assign Qing Slots For Activator 13
        If VacantRadio.Checked = True Then
            ' Writing 0 together with White keeps the cleared state consistent between field and
            ' color.
            C7Value = 0
            C7.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C7Value = 1
            C7.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C7Value = 2
            C7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C7Value = 3
            C7.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C8 behaves like its neighbours. Swapping two codes in this handler alone would make C8's
    ''' stored value disagree with the colors of other cells.
    ''' </summary>
    Private Sub C8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C8.Click
        ' Assign Qing Slots For Activator 14
        If VacantRadio.Checked = True Then
            C8Value = 0
            C8.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C8Value = 1
            C8.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Code 2 goes with Blue.
            C8Value = 2
            C8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C8Value = 3
            C8.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Clicking C9 twice with different radios in between leaves only the second result, since each
    ''' click fully overwrites the field.
    ''' </summary>
    Private Sub C9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C9.Click
        ' Assign Qing Slots For Activator 17
        If VacantRadio.Checked = True Then
            C9Value = 0
            C9.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red stores 1 and paints C9 red.
            C9Value = 1
            C9.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C9Value = 2
            C9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C9Value = 3
            C9.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C10's stored value and displayed color stay matched after every click that finds a checked
    ''' radio; with no radio checked both simply stay as they were.
    ''' </summary>
    Private Sub C10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C10.Click
        ' Assign Qing Slots For Activator 18
        If VacantRadio.Checked = True Then
            C10Value = 0
            C10.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C10Value = 1
            C10.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C10Value = 2
            C10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green, 3, overwrites any earlier match in this handler.
            C10Value = 3
            C10.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Each condition is evaluated even after an earlier one matches, because the blocks are
    ''' independent Ifs.
    ''' </summary>
    Private Sub C11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C11.Click
        ' Assign Qing Slots For Activator 21
        If VacantRadio.Checked = True Then
            ' Vacant writes 0 and White to C11.
            C11Value = 0
            C11.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C11Value = 1
            C11.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C11Value = 2
            C11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C11Value = 3
            C11.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C12 uses the same four codes as every other cell, so one numbering applies to the whole
    ''' grid.
    ''' </summary>
    Private Sub C12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12.Click
        ' Assign Qing Slots For Activator 22
        If VacantRadio.Checked = True Then
            C12Value = 0
            C12.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C12Value = 1
            C12.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Code 2 with Blue.
            C12Value = 2
            C12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C12Value = 3
            C12.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C13 takes its code from the radio checked at click time and nothing else.
    ''' </summary>
    Private Sub C13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C13.Click
        ' Assign Qing Slots For Activator 25
        If VacantRadio.Checked = True Then
            C13Value = 0
            C13.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red, 1: the field is written first, then the control is repainted to match.
            C13Value = 1
            C13.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C13Value = 2
            C13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C13Value = 3
            C13.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' C14 is cleared by clicking it while VacantRadio is checked.
    ''' </summary>
    Private Sub C14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C14.Click
        ' Assign Qing Slots For Activator 26
        If VacantRadio.Checked = True Then
            C14Value = 0
            C14.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C14Value = 1
            C14.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C14Value = 2
            C14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green sets C14Value to 3.
            C14Value = 3
            C14.BackColor = Color.Green
        End If
    End Sub


    ''' <summary>
    ''' C15 follows the shared mapping. If several radios could be checked at once, the outcome
    ''' would depend on the order of these blocks, so reordering them changes behavior.
    ''' </summary>
    Private Sub C15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C15.Click
        ' Assign Qing Slots For Activator 29
        If VacantRadio.Checked = True Then
            ' Vacant, 0, White.
            C15Value = 0
            C15.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C15Value = 1
            C15.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            C15Value = 2
            C15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C15Value = 3
            C15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Handles C16, the last cell of the C column handlers in this file.
    ''' </summary>
    Private Sub C16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C16.Click
        ' Assign Qing Slots For Activator 30
        If VacantRadio.Checked = True Then
            C16Value = 0
            C16.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            C16Value = 1
            C16.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue stores 2 for C16.
            C16Value = 2
            C16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            C16Value = 3
            C16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The D column starts here with the identical pattern, writing D1Value and D1.
    ''' </summary>
    Private Sub D1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D1.Click
        ' Assign Qing Slots For Activator 31
        If VacantRadio.Checked = True Then
            D1Value = 0
            D1.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D1Value = 1
            D1.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D1Value = 2
            D1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green stores 3; with Red or Blue also checked, this later block decides the final
            ' state.
            D1Value = 3
            D1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Example for D2: RedRadio checked gives D2Value = 1 and a red background; GreenRadio checked
    ''' on the next click gives 3 and green.
    ''' </summary>
    Private Sub D2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D2.Click
        ' Assign Qing Slots For Activator 32
        If VacantRadio.Checked = True Then
            ' Vacant writes 0 and White.
            D2Value = 0
            D2.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D2Value = 1
            D2.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D2Value = 2
            D2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D2Value = 3
            D2.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' D3 changes only when it is clicked, so cells painted earlier keep their colors while the
    ''' radio selection changes.
    ''' </summary>
    Private Sub D3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D3.Click
        ' Assign Qing Slots For Activator 35
        If VacantRadio.Checked = True Then
            D3Value = 0
            D3.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D3Value = 1
            D3.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue, code 2.
            D3Value = 2
            D3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D3Value = 3
            D3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' No bounds or state check is needed because every block writes a fixed constant from 0 to 3.
    ''' </summary>
    Private Sub D4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D4.Click
        ' Assign Qing Slots For Activator 36
        If VacantRadio.Checked = True Then
            D4Value = 0
            D4.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red stores 1 for D4.
            D4Value = 1
            D4.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D4Value = 2
            D4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D4Value = 3
            D4.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' D5 repeats the mapping; keep it identical to the other handlers so every cell uses the same
    ''' codes for the same colors.
    ''' </summary>
    Private Sub D5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D5.Click
        ' Assign Qing Slots For Activator 39
        If VacantRadio.Checked = True Then
            D5Value = 0
            D5.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D5Value = 1
            D5.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D5Value = 2
            D5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green, 3.
            D5Value = 3
            D5.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' A click on D6 with no radio checked leaves it untouched, including its color.
    ''' </summary>
    Private Sub D6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D6.Click
        ' Assign Qing Slots For Activator 40
        If VacantRadio.Checked = True Then
            ' Vacant sets D6Value to 0 and the background to White.
            D6Value = 0
            D6.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D6Value = 1
            D6.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D6Value = 2
            D6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D6Value = 3
            D6.BackColor = Color.Green
        End If
    End Sub


    ''' <summary>
    ''' The handler writes constants only, so the result cannot fall outside 0 through 3 whatever D7
    ''' held before.
    ''' </summary>
    Private Sub D7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D7.Click
        ' Assign Qing Slots For Activator 43
        If VacantRadio.Checked = True Then
            D7Value = 0
            D7.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D7Value = 1
            D7.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue stores 2.
            D7Value = 2
            D7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D7Value = 3
            D7.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' D8 is independent of every other cell; clearing it does not affect its neighbours.
    ''' </summary>
    Private Sub D8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D8.Click
        ' Assign Qing Slots For Activator 44
        If VacantRadio.Checked = True Then
            D8Value = 0
            D8.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red, code 1, with a red background.
            D8Value = 1
            D8.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D8Value = 2
            D8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D8Value = 3
            D8.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Repeated clicks on D9 with the same radio produce the same state each time.
    ''' </summary>
    Private Sub D9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D9.Click
        ' Assign Qing Slots For Activator 47
        If VacantRadio.Checked = True Then
            D9Value = 0
            D9.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D9Value = 1
            D9.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D9Value = 2
            D9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green stores 3 and paints D9 green.
            D9Value = 3
            D9.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' As in every sibling, the checks run in the order vacant, red, blue, green, and a later match
    ''' overwrites an earlier one.
    ''' </summary>
    Private Sub D10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D10.Click
        ' Assign Qing Slots For Activator 48
        If VacantRadio.Checked = True Then
            ' Vacant resets D10Value to 0 and paints it White.
            D10Value = 0
            D10.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D10Value = 1
            D10.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D10Value = 2
            D10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D10Value = 3
            D10.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' D11 takes whatever the current radio dictates, regardless of its previous code.
    ''' </summary>
    Private Sub D11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D11.Click
        ' Assign Qing Slots For Activator 51
        If VacantRadio.Checked = True Then
            D11Value = 0
            D11.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D11Value = 1
            D11.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue, code 2, for D11.
            D11Value = 2
            D11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D11Value = 3
            D11.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Example: VacantRadio checked, click D12, giving D12Value = 0 and a white background, even if
    ''' it was green before.
    ''' </summary>
    Private Sub D12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D12.Click
        ' Assign Qing Slots For Activator 52
        If VacantRadio.Checked = True Then
            D12Value = 0
            D12.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red stores 1.
            D12Value = 1
            D12.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D12Value = 2
            D12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D12Value = 3
            D12.BackColor = Color.Green
        End If
    End Sub


    ''' <summary>
    ''' D13 behaves exactly like its siblings, so a change to the mapping must be made here too.
    ''' </summary>
    Private Sub D13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D13.Click
        ' Assign Qing Slots For Activator 55
        If VacantRadio.Checked = True Then
            D13Value = 0
            D13.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D13Value = 1
            D13.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D13Value = 2
            D13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green, 3.
            D13Value = 3
            D13.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' D14 is written only by this handler in this file, through its own field and control.
    ''' </summary>
    Private Sub D14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D14.Click
        ' Assign Qing Slots For Activator 56
        If VacantRadio.Checked = True Then
            ' Vacant stores 0 with White.
            D14Value = 0
            D14.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D14Value = 1
            D14.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D14Value = 2
            D14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D14Value = 3
            D14.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The field and color for D15 are written together in each block, so they cannot disagree
    ''' after a matched click.
    ''' </summary>
    Private Sub D15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D15.Click
        ' Assign Qing Slots For Activator 59
        If VacantRadio.Checked = True Then
            D15Value = 0
            D15.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            D15Value = 1
            D15.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue stores 2 for D15.
            D15Value = 2
            D15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D15Value = 3
            D15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' D16 ends the D column handlers with the same four-way mapping.
    ''' </summary>
    Private Sub D16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D16.Click
        ' Assign Qing Slots For Activator 60
        If VacantRadio.Checked = True Then
            D16Value = 0
            D16.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red, code 1.
            D16Value = 1
            D16.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            D16Value = 2
            D16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            D16Value = 3
            D16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The E column begins here with E1, using the identical sequence of radio checks.
    ''' </summary>
    Private Sub E1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1.Click
        ' Assign Qing Slots For Activator 61
        If VacantRadio.Checked = True Then
            E1Value = 0
            E1.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            E1Value = 1
            E1.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            E1Value = 2
            E1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green sets E1Value to 3; it is the last check, so it wins over any other checked
            ' radio.
            E1Value = 3
            E1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' E2 is updated only from the radio state at click time.
    ''' </summary>
    Private Sub E2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2.Click
        ' Assign Qing Slots For Activator 62
        If VacantRadio.Checked = True Then
            ' Vacant writes 0 and White, which clears E2.
            E2Value = 0
            E2.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            E2Value = 1
            E2.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            E2Value = 2
            E2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            E2Value = 3
            E2.BackColor = Color.Green
        End If
    End Sub


    ''' <summary>
    ''' The same click repeated on E3 with the same radio checked leaves its state unchanged.
    ''' </summary>
    Private Sub E3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3.Click
        ' Assign Qing Slots For Activator 63
        If VacantRadio.Checked = True Then
            E3Value = 0
            E3.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            E3Value = 1
            E3.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue stores 2.
            E3Value = 2
            E3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            E3Value = 3
            E3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' E4 follows the shared codes, 0 White, 1 Red, 2 Blue, 3 Green.
    ''' </summary>
    Private Sub E4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E4.Click
        ' Assign Qing Slots For Activator 64
        If VacantRadio.Checked = True Then
            E4Value = 0
            E4.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            ' Red stores 1 for E4.
            E4Value = 1
            E4.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            E4Value = 2
            E4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            E4Value = 3
            E4.BackColor = Color.Green
        End If
    End Sub


    ''' <summary>
    ''' A click on E5 with no radio checked changes nothing.
    ''' </summary>
    Private Sub E5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E5.Click
        ' Assign Qing Slots For Activator 65
        If VacantRadio.Checked = True Then
            E5Value = 0
            E5.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            E5Value = 1
            E5.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            E5Value = 2
            E5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            ' Green stores 3 for E5.
            E5Value = 3
            E5.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' E6 is the last cell handler in this file and follows the same rules as all the others.
    ''' </summary>
    Private Sub E6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E6.Click
        ' Assign Qing Slots For Activator 66
        If VacantRadio.Checked = True Then
            E6Value = 0
            E6.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            E6Value = 1
            E6.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            ' Blue stores 2 and paints E6 blue in the same block.
            E6Value = 2
            E6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            E6Value = 3
            E6.BackColor = Color.Green
        End If
    End Sub

End Class
