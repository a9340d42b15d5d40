Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets cell N13 from the checked option by writing the code and the back colour together. The
    ''' stored code then matches what the cell shows. If a new colour is added, the new code and the
    ''' new colour must be set in the same block in every cell handler.
    ''' </summary>
    Private Sub N13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N13.Click
        ' The four checks are separate Ifs, not an ElseIf chain. If the options share a container,
        ' only one can be checked and only one block runs. If several were checked at once, each
        ' block would overwrite the last, and the green block would win because it comes last.
        If VacantRadio.Checked = True Then
            ' This handler stores only 0, 1, 2 or 3 in N13Value. Code 0 goes with the vacant
            ' option and must stay paired with the white colour set on the next line.
            N13Value = 0
            ' Vacant is shown as white, so a vacant cell's back colour is White rather than the
            ' button's default colour.
            N13.BackColor = Color.White
        End If
        ' The Vacant block above does not leave the Sub. With Red checked, the Vacant test is
        ' still evaluated first and found False before control arrives here, and the Blue and
        ' Green tests below are also evaluated and skipped.
        If RedRadio.Checked = True Then
            N13Value = 1
            N13.BackColor = Color.Red
        End If
        ' If RedRadio and BlueRadio both read True, the Red block first sets N13Value to 1 and the
        ' colour to red. This block then replaces them with 2 and blue, so the cell ends as code 2
        ' shown blue.
        If BlueRadio.Checked = True Then
            N13Value = 2
            N13.BackColor = Color.Blue
        End If
        ' This is the last block, so green takes precedence whenever more than one option reads as
        ' checked.
        If GreenRadio.Checked = True Then
            ' The code is assigned before the colour in each block, and nothing between the two
            ' lines reads either value. Their order within the If therefore does not matter; what
            ' matters is that both sit inside the same If.
            N13Value = 3
            N13.BackColor = Color.Green
        End If

    End Sub

    ''' <summary>
    ''' Same option-to-code mapping and precedence as N13_Click, but it writes only N14Value and
    ''' N14.
    ''' </summary>
    Private Sub N14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N14.Click
        ' If none of the four options is checked, no block runs. N14Value and N14's back colour
        ' then keep whatever they held before the click, since there is no fallback branch that
        ' resets the cell.
        If VacantRadio.Checked = True Then
            N14Value = 0
            N14.BackColor = Color.White
        End If
        ' Clicking N14 twice with Red checked writes 1 and red each time, so repeat clicks leave
        ' the cell as it was. Switching to another option and clicking again replaces both the
        ' code and the colour in one pass.
        If RedRadio.Checked = True Then
            N14Value = 1
            N14.BackColor = Color.Red
        End If
        ' The checked option is read at the moment of the click and is not stored per cell.
        ' Checking a different option later does not alter N14 or any other cell until that cell
        ' is clicked again.
        If BlueRadio.Checked = True Then
            N14Value = 2
            N14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            N14Value = 3
            N14.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Same option-to-code mapping and precedence as N13_Click, but it writes only N15Value and
    ''' N15.
    ''' </summary>
    Private Sub N15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N15.Click
        ' The Handles clause ties this Sub to N15's Click event, and the body ignores sender. The
        ' field and button it writes are therefore fixed by name, not taken from whichever control
        ' raised the event.
        If VacantRadio.Checked = True Then
            N15Value = 0
            N15.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            N15Value = 1
            N15.BackColor = Color.Red
        End If
        ' Code 2 pairs with blue in every handler here. Anything that turns a stored code back
        ' into a colour has to follow the same table (0 white, 1 red, 2 blue, 3 green) to match
        ' what these handlers show.
        If BlueRadio.Checked = True Then
            N15Value = 2
            N15.BackColor = Color.Blue
        End If
        ' With only Green checked, the three earlier tests are False, so this block alone sets
        ' N15Value to 3 and the colour to green. A previous code such as 1 (red) in N15Value is
        ' overwritten and not kept anywhere.
        If GreenRadio.Checked = True Then
            N15Value = 3
            N15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Same option-to-code mapping and precedence as N13_Click, but it writes only N16Value and
    ''' N16.
    ''' </summary>
    Private Sub N16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N16.Click
        ' Each test compares Checked with True, which gives the same Boolean result as testing
        ' Checked on its own. Writing If VacantRadio.Checked Then would behave identically.
        If VacantRadio.Checked = True Then
            N16Value = 0
            N16.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            N16Value = 1
            N16.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            N16Value = 2
            N16.BackColor = Color.Blue
        End If
        ' The colours are fixed Color members, so after a click that runs a block, N16's
        ' appearance depends only on which option was checked. The button's earlier colour plays
        ' no part in the result.
        If GreenRadio.Checked = True Then
            N16Value = 3
            N16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The O cell handlers repeat the N13_Click logic, and each one touches only its own field and
    ''' button. Changing the codes or colours means editing all of them, along with the N and P
    ''' handlers, so they stay in step.
    ''' </summary>
    Private Sub O1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O1.Click
        If VacantRadio.Checked = True Then
            O1Value = 0
            O1.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O1Value = 1
            O1.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O1Value = 2
            O1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O1Value = 3
            O1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' O2_Click writes O2Value and O2 and nothing else. When a handler is copied for a new cell,
    ''' the field name and the control name must both be changed, or the stored code and the visible
    ''' colour would describe different cells.
    ''' </summary>
    Private Sub O2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O2.Click
        If VacantRadio.Checked = True Then
            O2Value = 0
            O2.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O2Value = 1
            O2.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O2Value = 2
            O2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O2Value = 3
            O2.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' A click on O3 with only Blue checked finds the first two tests False and then sets O3Value
    ''' to 2 and the back colour to blue. The Green test is evaluated afterwards and skipped.
    ''' </summary>
    Private Sub O3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O3.Click
        If VacantRadio.Checked = True Then
            O3Value = 0
            O3.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O3Value = 1
            O3.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O3Value = 2
            O3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O3Value = 3
            O3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Within this handler, O4's code and colour change only together inside the If blocks. After a
    ''' click, the pair holds matching values, and a click with no option checked leaves the pair as
    ''' it was.
    ''' </summary>
    Private Sub O4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O4.Click
        If VacantRadio.Checked = True Then
            O4Value = 0
            O4.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O4Value = 1
            O4.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O4Value = 2
            O4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O4Value = 3
            O4.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Nothing here looks at O5Value before writing, so a click with an option checked replaces
    ''' whatever code O5 held. For example, a cell at code 3 shown green becomes code 0 shown white
    ''' when Vacant is checked.
    ''' </summary>
    Private Sub O5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O5.Click
        If VacantRadio.Checked = True Then
            O5Value = 0
            O5.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O5Value = 1
            O5.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O5Value = 2
            O5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O5Value = 3
            O5.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The four blocks together cover all four codes, one block per option. Adding a fifth option
    ''' means adding a fifth block here and in every other cell handler, placed where its precedence
    ''' should fall.
    ''' </summary>
    Private Sub O6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O6.Click
        If VacantRadio.Checked = True Then
            O6Value = 0
            O6.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O6Value = 1
            O6.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O6Value = 2
            O6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O6Value = 3
            O6.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Blocks are tested in the order Vacant, Red, Blue, Green, which sets their precedence from
    ''' lowest to highest. Moving a block changes which option wins when more than one reads as
    ''' checked.
    ''' </summary>
    Private Sub O7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O7.Click
        If VacantRadio.Checked = True Then
            O7Value = 0
            O7.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O7Value = 1
            O7.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O7Value = 2
            O7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O7Value = 3
            O7.BackColor = Color.Green
        End If
    End Sub

    Private Sub O8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O8.Click
        If VacantRadio.Checked = True Then
            O8Value = 0
            O8.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O8Value = 1
            O8.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O8Value = 2
            O8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O8Value = 3
            O8.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The handler returns nothing, and its whole effect is the two writes to O9Value and
    ''' O9.BackColor. Anything that needs the new code must read O9Value after this Click handler
    ''' has run.
    ''' </summary>
    Private Sub O9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O9.Click
        If VacantRadio.Checked = True Then
            O9Value = 0
            O9.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O9Value = 1
            O9.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O9Value = 2
            O9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O9Value = 3
            O9.BackColor = Color.Green
        End If
    End Sub

    Private Sub O10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O10.Click
        If VacantRadio.Checked = True Then
            O10Value = 0
            O10.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O10Value = 1
            O10.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O10Value = 2
            O10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O10Value = 3
            O10.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Clicking O11 with only Vacant checked sets O11Value to 0 and paints O11 white. The Red, Blue
    ''' and Green tests that follow are all False, so those values are final for that click.
    ''' </summary>
    Private Sub O11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O11.Click
        If VacantRadio.Checked = True Then
            O11Value = 0
            O11.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O11Value = 1
            O11.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O11Value = 2
            O11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O11Value = 3
            O11.BackColor = Color.Green
        End If
    End Sub

    Private Sub O12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O12.Click
        If VacantRadio.Checked = True Then
            O12Value = 0
            O12.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O12Value = 1
            O12.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O12Value = 2
            O12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O12Value = 3
            O12.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The codes are plain integer literals, paired with colours by sitting in the same block. The
    ''' same literal must go with the same colour in all three column groups, N, O and P, or stored
    ''' codes will mean different colours in different cells.
    ''' </summary>
    Private Sub O13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O13.Click
        If VacantRadio.Checked = True Then
            O13Value = 0
            O13.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O13Value = 1
            O13.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O13Value = 2
            O13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O13Value = 3
            O13.BackColor = Color.Green
        End If
    End Sub

    Private Sub O14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O14.Click
        If VacantRadio.Checked = True Then
            O14Value = 0
            O14.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O14Value = 1
            O14.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O14Value = 2
            O14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O14Value = 3
            O14.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The last True test decides the final state, so reading the blocks from the bottom up, the
    ''' first option found checked is the one that determines O15Value and O15's back colour.
    ''' </summary>
    Private Sub O15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O15.Click
        If VacantRadio.Checked = True Then
            O15Value = 0
            O15.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O15Value = 1
            O15.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O15Value = 2
            O15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O15Value = 3
            O15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' A failed test leaves that block's two assignments unrun. When only Vacant is checked, O16 is
    ''' set to 0 and white even if it was 3 and green before the click.
    ''' </summary>
    Private Sub O16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O16.Click
        If VacantRadio.Checked = True Then
            O16Value = 0
            O16.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            O16Value = 1
            O16.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            O16Value = 2
            O16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            O16Value = 3
            O16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' The P cell handlers repeat the N13_Click logic, and each one touches only its own field and
    ''' button. Changing the codes or colours means editing all of them, along with the N and O
    ''' handlers, so they stay in step.
    ''' </summary>
    Private Sub P1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.Click
        ' P1's handler checks the options, not the cell's current colour. A cell at code 1 shown
        ' red becomes code 2 shown blue after one click with Blue checked, with no intermediate
        ' vacant step.
        If VacantRadio.Checked = True Then
            P1Value = 0
            P1.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P1Value = 1
            P1.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P1Value = 2
            P1.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P1Value = 3
            P1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' If Red and Green both read True for P2, the Red block writes 1 and red, and the Blue test is
    ''' skipped. The Green block then writes 3 and green, leaving P2Value at 3.
    ''' </summary>
    Private Sub P2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.Click
        If VacantRadio.Checked = True Then
            P2Value = 0
            P2.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P2Value = 1
            P2.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P2Value = 2
            P2.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P2Value = 3
            P2.BackColor = Color.Green
        End If
    End Sub

    Private Sub P3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3.Click
        If VacantRadio.Checked = True Then
            P3Value = 0
            P3.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P3Value = 1
            P3.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P3Value = 2
            P3.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P3Value = 3
            P3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' P4_Click reads no other cell's field or button, so the order in which cells are clicked does
    ''' not affect P4's result. Only the option checked at the time of P4's click matters.
    ''' </summary>
    Private Sub P4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.Click
        If VacantRadio.Checked = True Then
            P4Value = 0
            P4.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P4Value = 1
            P4.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P4Value = 2
            P4.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P4Value = 3
            P4.BackColor = Color.Green
        End If
    End Sub

    Private Sub P5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.Click
        If VacantRadio.Checked = True Then
            P5Value = 0
            P5.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P5Value = 1
            P5.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P5Value = 2
            P5.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P5Value = 3
            P5.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Neither sender nor e is used, so the handler behaves the same however P6's Click event is
    ''' raised. The outcome rests only on the four Checked values.
    ''' </summary>
    Private Sub P6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6.Click
        If VacantRadio.Checked = True Then
            P6Value = 0
            P6.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P6Value = 1
            P6.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P6Value = 2
            P6.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P6Value = 3
            P6.BackColor = Color.Green
        End If
    End Sub

    Private Sub P7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P7.Click
        If VacantRadio.Checked = True Then
            P7Value = 0
            P7.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P7Value = 1
            P7.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P7Value = 2
            P7.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P7Value = 3
            P7.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Click handlers run on the form's UI thread, so no other event handler of this form runs
    ''' between the two writes in a block. The code and colour of P8 are never seen half updated by
    ''' another handler.
    ''' </summary>
    Private Sub P8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P8.Click
        If VacantRadio.Checked = True Then
            P8Value = 0
            P8.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P8Value = 1
            P8.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P8Value = 2
            P8.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P8Value = 3
            P8.BackColor = Color.Green
        End If
    End Sub

    Private Sub P9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P9.Click
        If VacantRadio.Checked = True Then
            P9Value = 0
            P9.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P9Value = 1
            P9.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P9Value = 2
            P9.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P9Value = 3
            P9.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' P10 gets code 3 only from the Green block, while the other three blocks write 0, 1 and 2.
    ''' The stored value alone is therefore enough to tell which option last applied to P10.
    ''' </summary>
    Private Sub P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P10.Click
        If VacantRadio.Checked = True Then
            P10Value = 0
            P10.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P10Value = 1
            P10.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P10Value = 2
            P10.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P10Value = 3
            P10.BackColor = Color.Green
        End If
    End Sub

    Private Sub P11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P11.Click
        If VacantRadio.Checked = True Then
            P11Value = 0
            P11.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P11Value = 1
            P11.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P11Value = 2
            P11.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P11Value = 3
            P11.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' With more than one option reading as checked, P12 can be written up to four times in one
    ''' click. Only the last write of each member survives, so the final code and colour still come
    ''' from the same option.
    ''' </summary>
    Private Sub P12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P12.Click
        If VacantRadio.Checked = True Then
            P12Value = 0
            P12.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P12Value = 1
            P12.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P12Value = 2
            P12.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P12Value = 3
            P12.BackColor = Color.Green
        End If
    End Sub

    Private Sub P13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P13.Click
        If VacantRadio.Checked = True Then
            P13Value = 0
            P13.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P13Value = 1
            P13.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P13Value = 2
            P13.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P13Value = 3
            P13.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Because code and colour are written in the same If, P14's colour can be read as its code
    ''' (white 0, red 1, blue 2, green 3), as long as every change goes through these blocks.
    ''' </summary>
    Private Sub P14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P14.Click
        If VacantRadio.Checked = True Then
            P14Value = 0
            P14.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P14Value = 1
            P14.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P14Value = 2
            P14.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P14Value = 3
            P14.BackColor = Color.Green
        End If
    End Sub

    Private Sub P15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P15.Click
        If VacantRadio.Checked = True Then
            P15Value = 0
            P15.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P15Value = 1
            P15.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P15Value = 2
            P15.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P15Value = 3
            P15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Like the other cells, P16 is left unchanged by a click with nothing checked: P16Value and
    ''' P16.BackColor keep their previous values.
    ''' </summary>
    Private Sub P16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P16.Click
        If VacantRadio.Checked = True Then
            P16Value = 0
            P16.BackColor = Color.White
        End If
        If RedRadio.Checked = True Then
            P16Value = 1
            P16.BackColor = Color.Red
        End If
        If BlueRadio.Checked = True Then
            P16Value = 2
            P16.BackColor = Color.Blue
        End If
        If GreenRadio.Checked = True Then
            P16Value = 3
            P16.BackColor = Color.Green
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub
End Class
