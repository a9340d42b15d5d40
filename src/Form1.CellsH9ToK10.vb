' Lets the user paint each of the clickable controls H9 through K10 with a colour chosen from four
' radio buttons (Vacant, Red, Blue, Green). Each control's Click handler checks the radio buttons
' and records the choice in two places: a numeric code in that control's own Value field, and the
' control's BackColor. The codes are the same in every handler: 0 for vacant and White, 1 Red, 2
' Blue, 3 Green. The handlers share only the radio buttons they read, and each writes only its own
' field and control. Clicks can therefore come in any order, and the latest click on a cell
' decides its code and colour.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Cell Click Code "

    ''' <summary>
    ''' Runs when H9 is clicked. The Handles clause, not sender, ties the method to the control, so
    ''' each cell needs its own handler. Neither sender nor e is read. To add a cell, add a Sub with
    ''' its own Handles clause and its own Value field.
    ''' </summary>
    Private Sub H9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H9.Click

        ' The four checks are separate If blocks, not ElseIf, so all four are tested on every
        ' click. If more than one radio were checked, each later block would overwrite the earlier
        ' one. Example: with Red and Blue both checked, H9Value becomes 1 and then 2, so the cell
        ' ends Blue with code 2.
        If VacantRadio.Checked = True Then

            ' Code 0 marks the cell vacant. Each branch writes the code and the colour together,
            ' so after a click the stored value and what the user sees agree.
            H9Value = 0
            ' Vacant is shown as White. Assigning BackColor makes the control repaint, so the
            ' change appears at once.
            H9.BackColor = System.Drawing.Color.White

        End If

        ' Red is stored as code 1. The number, not the colour, is what other code can read back
        ' from H9Value.
        If RedRadio.Checked = True Then

            H9Value = 1
            H9.BackColor = System.Drawing.Color.Red

        End If


        ' Blue is stored as code 2.
        If BlueRadio.Checked = True Then

            H9Value = 2
            H9.BackColor = System.Drawing.Color.Blue

        End If

        ' Green is tested last, so it would override any other checked option. If none of the four
        ' radios is checked, no block runs and H9 keeps both its previous code and its colour.
        If GreenRadio.Checked = True Then

            H9Value = 3
            H9.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H10 uses the same mapping as H9: 0 White, 1 Red, 2 Blue, 3 Green. Each branch writes both
    ''' the field and BackColor.
    ''' </summary>
    Private Sub H10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H10.Click

        ' Clicking H10 again with the same option writes the same code and colour, so repeated
        ' clicks leave the cell as it was.
        If VacantRadio.Checked = True Then

            H10Value = 0
            H10.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            H10Value = 1
            H10.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H10Value = 2
            H10.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H10Value = 3
            H10.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H11 uses the same mapping. It touches only H11Value and the H11 control, so painting it
    ''' never changes a neighbouring cell.
    ''' </summary>
    Private Sub H11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H11.Click

        If VacantRadio.Checked = True Then

            H11Value = 0
            H11.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            H11Value = 1
            H11.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H11Value = 2
            H11.BackColor = System.Drawing.Color.Blue

        End If

        ' Green is checked last here too, so it decides the result whenever it is checked.
        If GreenRadio.Checked = True Then

            H11Value = 3
            H11.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H12 stores 0 to 3 in H12Value according to the checked radio and paints H12 to match.
    ''' </summary>
    Private Sub H12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H12.Click

        ' The code and the colour must change together. Editing only one of the two lines in a
        ' branch would let H12Value and the visible colour disagree.
        If VacantRadio.Checked = True Then

            H12Value = 0
            H12.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            H12Value = 1
            H12.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H12Value = 2
            H12.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H12Value = 3
            H12.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H13 follows the same four-way mapping. With no radio checked, a click leaves H13Value and
    ''' its colour unchanged.
    ''' </summary>
    Private Sub H13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H13.Click

        If VacantRadio.Checked = True Then

            H13Value = 0
            H13.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            H13Value = 1
            H13.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H13Value = 2
            H13.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H13Value = 3
            H13.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H14 records the selected option as 0 to 3 in H14Value and paints H14 the matching colour.
    ''' </summary>
    Private Sub H14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H14.Click

        If VacantRadio.Checked = True Then

            H14Value = 0
            H14.BackColor = System.Drawing.Color.White

        End If

        ' Example: with Red checked, a click sets H14Value to 1 and H14 turns Red. The Blue and
        ' Green tests that follow are false and change nothing.
        If RedRadio.Checked = True Then

            H14Value = 1
            H14.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H14Value = 2
            H14.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H14Value = 3
            H14.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H15 uses the same mapping. The four If blocks are independent, so the order of the blocks
    ''' decides the outcome if several radios are checked.
    ''' </summary>
    Private Sub H15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H15.Click

        If VacantRadio.Checked = True Then

            H15Value = 0
            H15.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            H15Value = 1
            H15.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H15Value = 2
            H15.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H15Value = 3
            H15.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' H16 stores 0, 1, 2 or 3 in H16Value for Vacant, Red, Blue or Green and sets BackColor to
    ''' match.
    ''' </summary>
    Private Sub H16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H16.Click

        If VacantRadio.Checked = True Then

            H16Value = 0
            H16.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            H16Value = 1
            H16.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            H16Value = 2
            H16.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            H16Value = 3
            H16.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I1 handles its own Click through the Handles clause and writes only I1Value and the I1
    ''' control. The mapping is the same as for the H cells.
    ''' </summary>
    Private Sub I1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.Click

        ' Vacant stores 0 and paints White. It overwrites any colour the cell had before, so it
        ' acts as the way to clear a cell.
        If VacantRadio.Checked = True Then

            I1Value = 0
            I1.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I1Value = 1
            I1.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I1Value = 2
            I1.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I1Value = 3
            I1.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I2 uses the same four-way mapping. The last block whose radio is checked sets both I2Value
    ''' and the colour.
    ''' </summary>
    Private Sub I2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2.Click

        If VacantRadio.Checked = True Then

            I2Value = 0
            I2.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I2Value = 1
            I2.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I2Value = 2
            I2.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I2Value = 3
            I2.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I3 records the selected option in I3Value, from 0 for Vacant to 3 for Green, and paints I3
    ''' to match.
    ''' </summary>
    Private Sub I3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I3.Click

        If VacantRadio.Checked = True Then

            I3Value = 0
            I3.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I3Value = 1
            I3.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I3Value = 2
            I3.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I3Value = 3
            I3.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I4 follows the same rule: one code and one colour per option, written together in each
    ''' branch.
    ''' </summary>
    Private Sub I4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I4.Click

        If VacantRadio.Checked = True Then

            I4Value = 0
            I4.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I4Value = 1
            I4.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I4Value = 2
            I4.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I4Value = 3
            I4.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I5 maps Vacant, Red, Blue and Green to 0, 1, 2 and 3 in I5Value and paints I5 the matching
    ''' colour.
    ''' </summary>
    Private Sub I5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I5.Click

        If VacantRadio.Checked = True Then

            I5Value = 0
            I5.BackColor = System.Drawing.Color.White

        End If

        ' Red writes 1. If Blue or Green were also checked, a later block would overwrite this
        ' value before the handler returns.
        If RedRadio.Checked = True Then

            I5Value = 1
            I5.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I5Value = 2
            I5.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I5Value = 3
            I5.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I6 uses the same mapping. With no radio checked, no branch runs and I6 keeps its previous
    ''' state.
    ''' </summary>
    Private Sub I6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I6.Click

        If VacantRadio.Checked = True Then

            I6Value = 0
            I6.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I6Value = 1
            I6.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I6Value = 2
            I6.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I6Value = 3
            I6.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I7 writes only I7Value and the I7 control. The four options map to codes 0 to 3 as in every
    ''' handler here.
    ''' </summary>
    Private Sub I7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I7.Click

        If VacantRadio.Checked = True Then

            I7Value = 0
            I7.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I7Value = 1
            I7.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I7Value = 2
            I7.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I7Value = 3
            I7.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I8 records the chosen option in I8Value and repaints I8. Clicking again with the same option
    ''' changes nothing.
    ''' </summary>
    Private Sub I8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I8.Click

        If VacantRadio.Checked = True Then

            I8Value = 0
            I8.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I8Value = 1
            I8.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I8Value = 2
            I8.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I8Value = 3
            I8.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I9 follows the shared mapping of 0 White, 1 Red, 2 Blue, 3 Green.
    ''' </summary>
    Private Sub I9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I9.Click

        If VacantRadio.Checked = True Then

            I9Value = 0
            I9.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I9Value = 1
            I9.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I9Value = 2
            I9.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I9Value = 3
            I9.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I10 sets I10Value and the I10 colour from whichever radio is checked, Green taking
    ''' precedence because it is tested last.
    ''' </summary>
    Private Sub I10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I10.Click

        If VacantRadio.Checked = True Then

            I10Value = 0
            I10.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I10Value = 1
            I10.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I10Value = 2
            I10.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I10Value = 3
            I10.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I11 uses the same four-way mapping into I11Value and BackColor.
    ''' </summary>
    Private Sub I11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I11.Click

        If VacantRadio.Checked = True Then

            I11Value = 0
            I11.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I11Value = 1
            I11.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I11Value = 2
            I11.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I11Value = 3
            I11.BackColor = System.Drawing.Color.Green

        End If
    End Sub


    ''' <summary>
    ''' I12 records 0 to 3 in I12Value according to the checked option and paints I12 to match.
    ''' </summary>
    Private Sub I12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I12.Click

        If VacantRadio.Checked = True Then

            I12Value = 0
            I12.BackColor = System.Drawing.Color.White

        End If

        ' Example: switching the selection to Red and clicking I12 again turns a Blue cell with
        ' code 2 into a Red cell with code 1.
        If RedRadio.Checked = True Then

            I12Value = 1
            I12.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I12Value = 2
            I12.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I12Value = 3
            I12.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I13 follows the same pattern and touches only I13Value and the I13 control.
    ''' </summary>
    Private Sub I13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I13.Click

        If VacantRadio.Checked = True Then

            I13Value = 0
            I13.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I13Value = 1
            I13.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I13Value = 2
            I13.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I13Value = 3
            I13.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I14 maps the checked radio to a code from 0 to 3 in I14Value and a matching BackColor.
    ''' </summary>
    Private Sub I14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I14.Click

        If VacantRadio.Checked = True Then

            I14Value = 0
            I14.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I14Value = 1
            I14.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I14Value = 2
            I14.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I14Value = 3
            I14.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I15 uses the same mapping. When several radios are checked, the later If blocks overwrite
    ''' the earlier ones.
    ''' </summary>
    Private Sub I15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I15.Click

        If VacantRadio.Checked = True Then

            I15Value = 0
            I15.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I15Value = 1
            I15.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I15Value = 2
            I15.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I15Value = 3
            I15.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' I16 stores the selected option in I16Value and paints I16 accordingly, with Vacant resetting
    ''' it to 0 and White.
    ''' </summary>
    Private Sub I16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I16.Click

        If VacantRadio.Checked = True Then

            I16Value = 0
            I16.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            I16Value = 1
            I16.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            I16Value = 2
            I16.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            I16Value = 3
            I16.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J1 is wired through its Handles clause like the cells before it. It applies the same 0 to 3
    ''' encoding to J1Value.
    ''' </summary>
    Private Sub J1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J1.Click

        ' Vacant writes 0 and White, replacing any earlier colour on J1.
        If VacantRadio.Checked = True Then

            J1Value = 0
            J1.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J1Value = 1
            J1.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J1Value = 2
            J1.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J1Value = 3
            J1.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J2 records Vacant, Red, Blue or Green as 0, 1, 2 or 3 in J2Value and sets the matching
    ''' colour.
    ''' </summary>
    Private Sub J2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J2.Click

        If VacantRadio.Checked = True Then

            J2Value = 0
            J2.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J2Value = 1
            J2.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J2Value = 2
            J2.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J2Value = 3
            J2.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J3 uses the same mapping. If no radio is checked, J3 keeps its previous code and colour.
    ''' </summary>
    Private Sub J3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J3.Click

        If VacantRadio.Checked = True Then

            J3Value = 0
            J3.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J3Value = 1
            J3.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J3Value = 2
            J3.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J3Value = 3
            J3.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J4 writes only J4Value and the J4 control, so painting it cannot alter any other cell.
    ''' </summary>
    Private Sub J4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J4.Click

        If VacantRadio.Checked = True Then

            J4Value = 0
            J4.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J4Value = 1
            J4.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J4Value = 2
            J4.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J4Value = 3
            J4.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J5 follows the shared four-way mapping, with the code and the colour set together in each
    ''' branch.
    ''' </summary>
    Private Sub J5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J5.Click

        If VacantRadio.Checked = True Then

            J5Value = 0
            J5.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J5Value = 1
            J5.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J5Value = 2
            J5.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J5Value = 3
            J5.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J6 records the checked option in J6Value and repaints J6 to match.
    ''' </summary>
    Private Sub J6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J6.Click

        If VacantRadio.Checked = True Then

            J6Value = 0
            J6.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J6Value = 1
            J6.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J6Value = 2
            J6.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J6Value = 3
            J6.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J7 uses the same encoding: 0 White, 1 Red, 2 Blue, 3 Green.
    ''' </summary>
    Private Sub J7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J7.Click

        If VacantRadio.Checked = True Then

            J7Value = 0
            J7.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J7Value = 1
            J7.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J7Value = 2
            J7.BackColor = System.Drawing.Color.Blue

        End If

        ' Green is tested last, so it decides J7's result whenever it is checked alongside another
        ' option.
        If GreenRadio.Checked = True Then

            J7Value = 3
            J7.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J8 maps the selection into J8Value and BackColor. A repeated click with the same option
    ''' gives the same result.
    ''' </summary>
    Private Sub J8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J8.Click

        If VacantRadio.Checked = True Then

            J8Value = 0
            J8.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J8Value = 1
            J8.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J8Value = 2
            J8.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J8Value = 3
            J8.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J9 follows the same pattern. The latest click on J9 determines its stored code.
    ''' </summary>
    Private Sub J9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J9.Click

        If VacantRadio.Checked = True Then

            J9Value = 0
            J9.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J9Value = 1
            J9.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J9Value = 2
            J9.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J9Value = 3
            J9.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J10 records 0 to 3 in J10Value according to the checked radio and paints J10 the matching
    ''' colour.
    ''' </summary>
    Private Sub J10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J10.Click

        If VacantRadio.Checked = True Then

            J10Value = 0
            J10.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J10Value = 1
            J10.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J10Value = 2
            J10.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J10Value = 3
            J10.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' J11 uses the same four independent checks, writing J11Value and its colour.
    ''' </summary>
    Private Sub J11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J11.Click

        If VacantRadio.Checked = True Then

            J11Value = 0
            J11.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J11Value = 1
            J11.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J11Value = 2
            J11.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J11Value = 3
            J11.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J12 stores the selected option's code in J12Value and repaints J12.
    ''' </summary>
    Private Sub J12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J12.Click

        If VacantRadio.Checked = True Then

            J12Value = 0
            J12.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J12Value = 1
            J12.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J12Value = 2
            J12.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J12Value = 3
            J12.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J13 follows the shared mapping and touches only J13Value and the J13 control.
    ''' </summary>
    Private Sub J13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J13.Click

        If VacantRadio.Checked = True Then

            J13Value = 0
            J13.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J13Value = 1
            J13.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J13Value = 2
            J13.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J13Value = 3
            J13.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J14 maps Vacant, Red, Blue and Green to 0, 1, 2 and 3 in J14Value with matching colours.
    ''' </summary>
    Private Sub J14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J14.Click

        If VacantRadio.Checked = True Then

            J14Value = 0
            J14.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J14Value = 1
            J14.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J14Value = 2
            J14.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J14Value = 3
            J14.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J15 uses the same mapping. With no radio checked, the click leaves J15 unchanged.
    ''' </summary>
    Private Sub J15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J15.Click

        If VacantRadio.Checked = True Then

            J15Value = 0
            J15.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J15Value = 1
            J15.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J15Value = 2
            J15.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J15Value = 3
            J15.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' J16 records the checked option in J16Value and paints J16 to match.
    ''' </summary>
    Private Sub J16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J16.Click

        If VacantRadio.Checked = True Then

            J16Value = 0
            J16.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            J16Value = 1
            J16.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            J16Value = 2
            J16.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            J16Value = 3
            J16.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    Private Sub K1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click

        ' Vacant sets K1Value to 0 and the colour to White, which clears an earlier Red, Blue or
        ' Green.
        If VacantRadio.Checked = True Then

            K1Value = 0
            K1.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K1Value = 1
            K1.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K1Value = 2
            K1.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K1Value = 3
            K1.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' K2 records the selected option in K2Value and repaints K2 accordingly.
    ''' </summary>
    Private Sub K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click

        If VacantRadio.Checked = True Then

            K2Value = 0
            K2.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K2Value = 1
            K2.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K2Value = 2
            K2.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K2Value = 3
            K2.BackColor = System.Drawing.Color.Green

        End If

    End Sub


    ''' <summary>
    ''' K3 follows the same four independent If blocks. A later matching block overwrites an earlier
    ''' one.
    ''' </summary>
    Private Sub K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click

        If VacantRadio.Checked = True Then

            K3Value = 0
            K3.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K3Value = 1
            K3.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K3Value = 2
            K3.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K3Value = 3
            K3.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K4 writes only K4Value and the K4 control, using the codes 0 to 3.
    ''' </summary>
    Private Sub K4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click

        If VacantRadio.Checked = True Then

            K4Value = 0
            K4.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K4Value = 1
            K4.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K4Value = 2
            K4.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K4Value = 3
            K4.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K5 maps the checked radio into K5Value and BackColor, with Green taking precedence because
    ''' it is tested last.
    ''' </summary>
    Private Sub K5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click

        If VacantRadio.Checked = True Then

            K5Value = 0
            K5.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K5Value = 1
            K5.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K5Value = 2
            K5.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K5Value = 3
            K5.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K6 uses the same mapping. A click with no radio checked leaves K6 as it was.
    ''' </summary>
    Private Sub K6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K6.Click

        If VacantRadio.Checked = True Then

            K6Value = 0
            K6.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K6Value = 1
            K6.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K6Value = 2
            K6.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K6Value = 3
            K6.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K7 records 0, 1, 2 or 3 in K7Value for Vacant, Red, Blue or Green and paints K7 to match.
    ''' </summary>
    Private Sub K7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K7.Click

        If VacantRadio.Checked = True Then

            K7Value = 0
            K7.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K7Value = 1
            K7.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K7Value = 2
            K7.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K7Value = 3
            K7.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K8 follows the shared pattern. The code and the colour are always written in the same
    ''' branch.
    ''' </summary>
    Private Sub K8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K8.Click

        If VacantRadio.Checked = True Then

            K8Value = 0
            K8.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K8Value = 1
            K8.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K8Value = 2
            K8.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K8Value = 3
            K8.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K9 stores the selected option's code in K9Value and sets the matching BackColor.
    ''' </summary>
    Private Sub K9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9.Click

        If VacantRadio.Checked = True Then

            K9Value = 0
            K9.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K9Value = 1
            K9.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K9Value = 2
            K9.BackColor = System.Drawing.Color.Blue

        End If

        If GreenRadio.Checked = True Then

            K9Value = 3
            K9.BackColor = System.Drawing.Color.Green

        End If


    End Sub


    ''' <summary>
    ''' K10 is the last cell handled in this file. It uses the same mapping of 0 White, 1 Red, 2
    ''' Blue, 3 Green into K10Value.
    ''' </summary>
    Private Sub K10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K10.Click

        If VacantRadio.Checked = True Then

            K10Value = 0
            K10.BackColor = System.Drawing.Color.White

        End If

        If RedRadio.Checked = True Then

            K10Value = 1
            K10.BackColor = System.Drawing.Color.Red

        End If


        If BlueRadio.Checked = True Then

            K10Value = 2
            K10.BackColor = System.Drawing.Color.Blue

        End If

        ' As in every handler here, Green is checked last and so would override any other checked
        ' option for K10.
        If GreenRadio.Checked = True Then

            K10Value = 3
            K10.BackColor = System.Drawing.Color.Green

        End If

    End Sub


#End Region


End Class
