' Sets up, clears and hand-edits a 16 by 16 grid of buttons, and covers the cells in rows A and B
' up to B4. Load seeds the random generator, fills the GreenCheck and BlueCheck offset tables and
' stores every grid button in AgentArray, indexed by column and then row. Clear zeroes all 256
' per-cell value fields and then walks AgentArray to repaint each button, so AgentArray has to be
' filled by Load before Clear can work. Each cell click handler reads the colour radio buttons and
' sets that cell's value field (0 vacant, 1 red, 2 blue, 3 green) together with its button colour,
' which keeps the number and the colour in step.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes dataStreamWriter when the form shuts down, whether by the window's close box or by
    ''' ExitMenu calling Me.Close. The Nothing check covers a run in which the writer was never
    ''' created, where calling Close would throw a NullReferenceException.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not dataStreamWriter Is Nothing Then
            dataStreamWriter.Close()
        End If
    End Sub
    ''' <summary>
    ''' Runs once before the form is shown. The tables and AgentArray filled here are read by
    ''' Clearbutton_Click and by other code, so that code relies on Load having finished.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Seeds the VB Rnd generator from the system timer, so any later Rnd call gives a
        ' different sequence on each run instead of repeating the same one.
        Randomize()

        'Initialize Check array for green neighbors (surrounds each agent with green crystals)
        ReDim GreenCheck(5)
        ' After ReDim GreenCheck(5) the array has six slots, 0 to 5. It holds the values 0, 1, -1
        ' twice, so every entry lies within one step of zero.
        GreenCheck(0) = 0
        GreenCheck(1) = 1
        GreenCheck(2) = -1
        GreenCheck(3) = 0
        GreenCheck(4) = 1
        GreenCheck(5) = -1

        'Initialize Check Array for blue neighbors (surrounds each agent with blue crystals)

        ReDim BlueCheck(9)
        ' After ReDim BlueCheck(9) the array has ten slots. It holds 0, 1, -1, 2, -2 twice, so it
        ' reaches two steps from zero, where GreenCheck reaches only one.
        BlueCheck(0) = 0
        BlueCheck(1) = 1
        BlueCheck(2) = -1
        BlueCheck(3) = 2
        BlueCheck(4) = -2
        BlueCheck(5) = 0
        BlueCheck(6) = 1
        BlueCheck(7) = -1
        BlueCheck(8) = 2
        BlueCheck(9) = -2

        'Initialize the Grid Button Array

        ReDim AgentArray(15, 15)
        '   Row 0
        AgentArray(0, 0) = A1
        ' ReDim AgentArray(15, 15) gives indexes 0 to 15 in both dimensions, 256 slots in all. The
        ' first index is the button's number minus one and the second is its letter's row (A is 0,
        ' P is 15). For example, C5 goes to AgentArray(4, 2) and P16 to AgentArray(15, 15).
        AgentArray(1, 0) = A2
        AgentArray(2, 0) = A3
        AgentArray(3, 0) = A4
        AgentArray(4, 0) = A5
        AgentArray(5, 0) = A6
        AgentArray(6, 0) = A7
        AgentArray(7, 0) = A8
        AgentArray(8, 0) = A9
        AgentArray(9, 0) = A10
        AgentArray(10, 0) = A11
        AgentArray(11, 0) = A12
        AgentArray(12, 0) = A13
        AgentArray(13, 0) = A14
        AgentArray(14, 0) = A15
        AgentArray(15, 0) = A16
        '	Row 1
        AgentArray(0, 1) = B1
        ' Row B takes second index 1, so B1 is AgentArray(0, 1). Each later block of sixteen
        ' follows the same pattern with the next row number.
        AgentArray(1, 1) = B2
        AgentArray(2, 1) = B3
        AgentArray(3, 1) = B4
        AgentArray(4, 1) = B5
        AgentArray(5, 1) = B6
        AgentArray(6, 1) = B7
        AgentArray(7, 1) = B8
        AgentArray(8, 1) = B9
        AgentArray(9, 1) = B10
        AgentArray(10, 1) = B11
        AgentArray(11, 1) = B12
        AgentArray(12, 1) = B13
        AgentArray(13, 1) = B14
        AgentArray(14, 1) = B15
        AgentArray(15, 1) = B16


        ' Row 2
        AgentArray(0, 2) = C1
        AgentArray(1, 2) = C2
        AgentArray(2, 2) = C3
        AgentArray(3, 2) = C4
        AgentArray(4, 2) = C5
        AgentArray(5, 2) = C6
        AgentArray(6, 2) = C7
        AgentArray(7, 2) = C8
        AgentArray(8, 2) = C9
        AgentArray(9, 2) = C10
        AgentArray(10, 2) = C11
        AgentArray(11, 2) = C12
        AgentArray(12, 2) = C13
        AgentArray(13, 2) = C14
        AgentArray(14, 2) = C15
        AgentArray(15, 2) = C16


        'Row 3
        AgentArray(0, 3) = D1
        AgentArray(1, 3) = D2
        AgentArray(2, 3) = D3
        AgentArray(3, 3) = D4
        AgentArray(4, 3) = D5
        AgentArray(5, 3) = D6
        AgentArray(6, 3) = D7
        AgentArray(7, 3) = D8
        AgentArray(8, 3) = D9
        AgentArray(9, 3) = D10
        AgentArray(10, 3) = D11
        AgentArray(11, 3) = D12
        AgentArray(12, 3) = D13
        AgentArray(13, 3) = D14
        AgentArray(14, 3) = D15
        AgentArray(15, 3) = D16

        ' Row 4
        AgentArray(0, 4) = E1
        AgentArray(1, 4) = E2
        AgentArray(2, 4) = E3
        AgentArray(3, 4) = E4
        AgentArray(4, 4) = E5
        AgentArray(5, 4) = E6
        AgentArray(6, 4) = E7
        AgentArray(7, 4) = E8
        AgentArray(8, 4) = E9
        AgentArray(9, 4) = E10
        AgentArray(10, 4) = E11
        AgentArray(11, 4) = E12
        AgentArray(12, 4) = E13
        AgentArray(13, 4) = E14
        AgentArray(14, 4) = E15
        AgentArray(15, 4) = E16

        ' Row 5
        AgentArray(0, 5) = F1
        AgentArray(1, 5) = F2
        AgentArray(2, 5) = F3
        AgentArray(3, 5) = F4
        AgentArray(4, 5) = F5
        AgentArray(5, 5) = F6
        AgentArray(6, 5) = F7
        AgentArray(7, 5) = F8
        AgentArray(8, 5) = F9
        AgentArray(9, 5) = F10
        AgentArray(10, 5) = F11
        AgentArray(11, 5) = F12
        AgentArray(12, 5) = F13
        AgentArray(13, 5) = F14
        AgentArray(14, 5) = F15
        AgentArray(15, 5) = F16

        'Row 6
        AgentArray(0, 6) = G1
        AgentArray(1, 6) = G2
        AgentArray(2, 6) = G3
        AgentArray(3, 6) = G4
        AgentArray(4, 6) = G5
        AgentArray(5, 6) = G6
        AgentArray(6, 6) = G7
        AgentArray(7, 6) = G8
        AgentArray(8, 6) = G9
        AgentArray(9, 6) = G10
        AgentArray(10, 6) = G11
        AgentArray(11, 6) = G12
        AgentArray(12, 6) = G13
        AgentArray(13, 6) = G14
        AgentArray(14, 6) = G15
        AgentArray(15, 6) = G16

        'Row 7
        AgentArray(0, 7) = H1
        AgentArray(1, 7) = H2
        AgentArray(2, 7) = H3
        AgentArray(3, 7) = H4
        AgentArray(4, 7) = H5
        AgentArray(5, 7) = H6
        AgentArray(6, 7) = H7
        AgentArray(7, 7) = H8
        AgentArray(8, 7) = H9
        AgentArray(9, 7) = H10
        AgentArray(10, 7) = H11
        AgentArray(11, 7) = H12
        AgentArray(12, 7) = H13
        AgentArray(13, 7) = H14
        AgentArray(14, 7) = H15
        AgentArray(15, 7) = H16

        'Row 8
        AgentArray(0, 8) = I1
        AgentArray(1, 8) = I2
        AgentArray(2, 8) = I3
        AgentArray(3, 8) = I4
        AgentArray(4, 8) = I5
        AgentArray(5, 8) = I6
        AgentArray(6, 8) = I7
        AgentArray(7, 8) = I8
        AgentArray(8, 8) = I9
        AgentArray(9, 8) = I10
        AgentArray(10, 8) = I11
        AgentArray(11, 8) = I12
        AgentArray(12, 8) = I13
        AgentArray(13, 8) = I14
        AgentArray(14, 8) = I15
        AgentArray(15, 8) = I16

        'Row 9
        AgentArray(0, 9) = J1
        AgentArray(1, 9) = J2
        AgentArray(2, 9) = J3
        AgentArray(3, 9) = J4
        AgentArray(4, 9) = J5
        AgentArray(5, 9) = J6
        AgentArray(6, 9) = J7
        AgentArray(7, 9) = J8
        AgentArray(8, 9) = J9
        AgentArray(9, 9) = J10
        AgentArray(10, 9) = J11
        AgentArray(11, 9) = J12
        AgentArray(12, 9) = J13
        AgentArray(13, 9) = J14
        AgentArray(14, 9) = J15
        AgentArray(15, 9) = J16

        'Row 10
        AgentArray(0, 10) = K1
        AgentArray(1, 10) = K2
        AgentArray(2, 10) = K3
        AgentArray(3, 10) = K4
        AgentArray(4, 10) = K5
        AgentArray(5, 10) = K6
        AgentArray(6, 10) = K7
        AgentArray(7, 10) = K8
        AgentArray(8, 10) = K9
        AgentArray(9, 10) = K10
        AgentArray(10, 10) = K11
        AgentArray(11, 10) = K12
        AgentArray(12, 10) = K13
        AgentArray(13, 10) = K14
        AgentArray(14, 10) = K15
        AgentArray(15, 10) = K16

        ' Row 11
        AgentArray(0, 11) = L1
        AgentArray(1, 11) = L2
        AgentArray(2, 11) = L3
        AgentArray(3, 11) = L4
        AgentArray(4, 11) = L5
        AgentArray(5, 11) = L6
        AgentArray(6, 11) = L7
        AgentArray(7, 11) = L8
        AgentArray(8, 11) = L9
        AgentArray(9, 11) = L10
        AgentArray(10, 11) = L11
        AgentArray(11, 11) = L12
        AgentArray(12, 11) = L13
        AgentArray(13, 11) = L14
        AgentArray(14, 11) = L15
        AgentArray(15, 11) = L16

        'Row 12
        AgentArray(0, 12) = M1
        AgentArray(1, 12) = M2
        AgentArray(2, 12) = M3
        AgentArray(3, 12) = M4
        AgentArray(4, 12) = M5
        AgentArray(5, 12) = M6
        AgentArray(6, 12) = M7
        AgentArray(7, 12) = M8
        AgentArray(8, 12) = M9
        AgentArray(9, 12) = M10
        AgentArray(10, 12) = M11
        AgentArray(11, 12) = M12
        AgentArray(12, 12) = M13
        AgentArray(13, 12) = M14
        AgentArray(14, 12) = M15
        AgentArray(15, 12) = M16

        'Row 13
        AgentArray(0, 13) = N1
        AgentArray(1, 13) = N2
        AgentArray(2, 13) = N3
        AgentArray(3, 13) = N4
        AgentArray(4, 13) = N5
        AgentArray(5, 13) = N6
        AgentArray(6, 13) = N7
        AgentArray(7, 13) = N8
        AgentArray(8, 13) = N9
        AgentArray(9, 13) = N10
        AgentArray(10, 13) = N11
        AgentArray(11, 13) = N12
        AgentArray(12, 13) = N13
        AgentArray(13, 13) = N14
        AgentArray(14, 13) = N15
        AgentArray(15, 13) = N16

        'Row 14
        AgentArray(0, 14) = O1
        AgentArray(1, 14) = O2
        AgentArray(2, 14) = O3
        AgentArray(3, 14) = O4
        AgentArray(4, 14) = O5
        AgentArray(5, 14) = O6
        AgentArray(6, 14) = O7
        AgentArray(7, 14) = O8
        AgentArray(8, 14) = O9
        AgentArray(9, 14) = O10
        AgentArray(10, 14) = O11
        AgentArray(11, 14) = O12
        AgentArray(12, 14) = O13
        AgentArray(13, 14) = O14
        AgentArray(14, 14) = O15
        AgentArray(15, 14) = O16

        'Row 15
        AgentArray(0, 15) = P1
        AgentArray(1, 15) = P2
        AgentArray(2, 15) = P3
        AgentArray(3, 15) = P4
        AgentArray(4, 15) = P5
        AgentArray(5, 15) = P6
        AgentArray(6, 15) = P7
        AgentArray(7, 15) = P8
        AgentArray(8, 15) = P9
        AgentArray(9, 15) = P10
        AgentArray(10, 15) = P11
        AgentArray(11, 15) = P12
        AgentArray(12, 15) = P13
        AgentArray(13, 15) = P14
        AgentArray(14, 15) = P15
        ' This is the last of the 256 assignments, so every slot now refers to a button. The
        ' repaint loop in Clearbutton_Click indexes every slot and would fail on any slot left as
        ' Nothing.
        AgentArray(15, 15) = P16

    End Sub
    'Closes Form 2 when Form 1 is closed from the File -Exit menu item
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Me.Close raises Form1_FormClosing, which closes dataStreamWriter before Form2 is closed
        ' on the next line.
        Me.Close()
        Form2.Close()
    End Sub

    ''' <summary>
    ''' Resets the grid in two separate stores. One is the per-cell value fields, which hold the
    ''' cell states as numbers. The other is the button colours and texts reached through
    ''' AgentArray. Both must be reset, because the buttons only display state and the value fields
    ''' hold it.
    ''' </summary>
    Private Sub Clearbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clearbutton.Click

        ' Zero is the vacant code, the same one the click handlers use with VacantRadio, so each
        ' cell ends up matching the White colour set by the loop below.
        A1Value = 0
        A2Value = 0
        A3Value = 0
        A4Value = 0
        A5Value = 0
        A6Value = 0
        A7Value = 0
        A8Value = 0
        A9Value = 0
        A10Value = 0
        A11Value = 0
        A12Value = 0
        A13Value = 0
        A14Value = 0
        A15Value = 0
        A16Value = 0

        ' Row B's sixteen fields are reset to vacant. The blocks for rows C to P below do the same
        ' for each remaining row, in order.
        B1Value = 0
        B2Value = 0
        B3Value = 0
        B4Value = 0
        B5Value = 0
        B6Value = 0
        B7Value = 0
        B8Value = 0
        B9Value = 0
        B10Value = 0
        B11Value = 0
        B12Value = 0
        B13Value = 0
        B14Value = 0
        B15Value = 0
        B16Value = 0

        C1Value = 0
        C2Value = 0
        C3Value = 0
        C4Value = 0
        C5Value = 0
        C6Value = 0
        C7Value = 0
        C8Value = 0
        C9Value = 0
        C10Value = 0
        C11Value = 0
        C12Value = 0
        C13Value = 0
        C14Value = 0
        C15Value = 0
        C16Value = 0

        D1Value = 0
        D2Value = 0
        D3Value = 0
        D4Value = 0
        D5Value = 0
        D6Value = 0
        D7Value = 0
        D8Value = 0
        D9Value = 0
        D10Value = 0
        D11Value = 0
        D12Value = 0
        D13Value = 0
        D14Value = 0
        D15Value = 0
        D16Value = 0

        E1Value = 0
        E2Value = 0
        E3Value = 0
        E4Value = 0
        E5Value = 0
        E6Value = 0
        E7Value = 0
        E8Value = 0
        E9Value = 0
        E10Value = 0
        E11Value = 0
        E12Value = 0
        E13Value = 0
        E14Value = 0
        E15Value = 0
        E16Value = 0

        F1Value = 0
        F2Value = 0
        F3Value = 0
        F4Value = 0
        F5Value = 0
        F6Value = 0
        F7Value = 0
        F8Value = 0
        F9Value = 0
        F10Value = 0
        F11Value = 0
        F12Value = 0
        F13Value = 0
        F14Value = 0
        F15Value = 0
        F16Value = 0


        G1Value = 0
        G2Value = 0
        G3Value = 0
        G4Value = 0
        G5Value = 0
        G6Value = 0
        G7Value = 0
        G8Value = 0
        G9Value = 0
        G10Value = 0
        G11Value = 0
        G12Value = 0
        G13Value = 0
        G14Value = 0
        G15Value = 0
        G16Value = 0

        H1Value = 0
        H2Value = 0
        H3Value = 0
        H4Value = 0
        H5Value = 0
        H6Value = 0
        H7Value = 0
        H8Value = 0
        H9Value = 0
        H10Value = 0
        H11Value = 0
        H12Value = 0
        H13Value = 0
        H14Value = 0
        H15Value = 0
        H16Value = 0


        I1Value = 0
        I2Value = 0
        I3Value = 0
        I4Value = 0
        I5Value = 0
        I6Value = 0
        I7Value = 0
        I8Value = 0
        I9Value = 0
        I10Value = 0
        I11Value = 0
        I12Value = 0
        I13Value = 0
        I14Value = 0
        I15Value = 0
        I16Value = 0

        J1Value = 0
        J2Value = 0
        J3Value = 0
        J4Value = 0
        J5Value = 0
        J6Value = 0
        J7Value = 0
        J8Value = 0
        J9Value = 0
        J10Value = 0
        J11Value = 0
        J12Value = 0
        J13Value = 0
        J14Value = 0
        J15Value = 0
        J16Value = 0

        K1Value = 0
        K2Value = 0
        K3Value = 0
        K4Value = 0
        K5Value = 0
        K6Value = 0
        K7Value = 0
        K8Value = 0
        K9Value = 0
        K10Value = 0
        K11Value = 0
        K12Value = 0
        K13Value = 0
        K14Value = 0
        K15Value = 0
        K16Value = 0

        L1Value = 0
        L2Value = 0
        L3Value = 0
        L4Value = 0
        L5Value = 0
        L6Value = 0
        L7Value = 0
        L8Value = 0
        L9Value = 0
        L10Value = 0
        L11Value = 0
        L12Value = 0
        L13Value = 0
        L14Value = 0
        L15Value = 0
        L16Value = 0

        M1Value = 0
        M2Value = 0
        M3Value = 0
        M4Value = 0
        M5Value = 0
        M6Value = 0
        M7Value = 0
        M8Value = 0
        M9Value = 0
        M10Value = 0
        M11Value = 0
        M12Value = 0
        M13Value = 0
        M14Value = 0
        M15Value = 0
        M16Value = 0

        N1Value = 0
        N2Value = 0
        N3Value = 0
        N4Value = 0
        N5Value = 0
        N6Value = 0
        N7Value = 0
        N8Value = 0
        N9Value = 0
        N10Value = 0
        N11Value = 0
        N12Value = 0
        N13Value = 0
        N14Value = 0
        N15Value = 0
        N16Value = 0

        O1Value = 0
        O2Value = 0
        O3Value = 0
        O4Value = 0
        O5Value = 0
        O6Value = 0
        O7Value = 0
        O8Value = 0
        O9Value = 0
        O10Value = 0
        O11Value = 0
        O12Value = 0
        O13Value = 0
        O14Value = 0
        O15Value = 0
        O16Value = 0

        ' Row P is the last row, so after this block all 256 value fields read 0.
        P1Value = 0
        P2Value = 0
        P3Value = 0
        P4Value = 0
        P5Value = 0
        P6Value = 0
        P7Value = 0
        P8Value = 0
        P9Value = 0
        P10Value = 0
        P11Value = 0
        P12Value = 0
        P13Value = 0
        P14Value = 0
        P15Value = 0
        P16Value = 0


        'Resets the colour and text of every grid button

        XLoop = 0

        ' XLoop runs over the second index (rows) and YLoop over the first (columns), so
        ' AgentArray(YLoop, XLoop) visits A1 to A16, then B1 to B16, and so on. Both counters are
        ' fields and not locals here, so both are left at 16 when the loops finish.
        While (XLoop <= 15)

            ' YLoop has to be reset at the start of each row. If it were not, the inner loop would
            ' exit at once after the first row, and only row A would be repainted.
            YLoop = 0

            While (YLoop <= 15)
                ' White matches the vacant code 0 given to every value field above.
                AgentArray(YLoop, XLoop).BackColor = Color.White
                ' Clears any text other code has written on a button. The click handlers change
                ' only colours, so this is where button text gets reset.
                AgentArray(YLoop, XLoop).Text = ""
                YLoop = YLoop + 1
            End While

            XLoop = XLoop + 1

        End While
        'Re-sets iteration number to 0
        Iteration = 0
        ' Iteration is turned into text implicitly when assigned to Text, so after Clear the box
        ' shows 0.
        IterationText.Text = Iteration
    End Sub

    ''' <summary>
    ''' Sets cell A1, which is AgentArray(0, 0), from the selected radio button. The four If blocks
    ''' are separate and not ElseIf, so each radio is tested. If the radios share one group, only
    ''' one block runs. If none is checked, A1 keeps its old value and colour.
    ''' </summary>
    Private Sub A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1.Click

        If VacantRadio.Checked = True Then
            A1Value = 0
            A1.BackColor = Color.White

        End If


        ' Red is code 1. The code in A1Value and the colour are set together, so the stored state
        ' and what is on screen match.
        If RedRadio.Checked = True Then
            A1Value = 1
            A1.BackColor = Color.Red


        End If

        ' Blue is code 2, the same mapping used by every cell handler in this class.
        If BlueRadio.Checked = True Then
            A1Value = 2
            A1.BackColor = Color.Blue


        End If

        ' Green is code 3, the highest code. Codes 0 to 3 are the only values these handlers write
        ' into a value field.
        If GreenRadio.Checked = True Then
            A1Value = 3
            A1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A2, which is AgentArray(1, 0), uses the same radio-to-code mapping as A1: vacant 0
    ''' White, red 1, blue 2, green 3. It updates only A2Value and A2's colour.
    ''' </summary>
    Private Sub A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2.Click

        If VacantRadio.Checked = True Then
            A2Value = 0
            A2.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A2Value = 1
            A2.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A2Value = 2
            A2.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A2Value = 3
            A2.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A3, which is AgentArray(2, 0). The handler touches the button directly by name, which
    ''' is the same control Load stored in AgentArray.
    ''' </summary>
    Private Sub A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click

        If VacantRadio.Checked = True Then
            A3Value = 0
            A3.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A3Value = 1
            A3.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A3Value = 2
            A3.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A3Value = 3
            A3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A4, which is AgentArray(3, 0). It does not change the button's Text, so any text
    ''' written elsewhere stays until Clear runs.
    ''' </summary>
    Private Sub A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.Click

        If VacantRadio.Checked = True Then
            A4Value = 0
            A4.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A4Value = 1
            A4.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A4Value = 2
            A4.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A4Value = 3
            A4.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A5, which is AgentArray(4, 0). With no radio checked, none of the four blocks runs and
    ''' A5Value keeps its previous code.
    ''' </summary>
    Private Sub A5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.Click

        If VacantRadio.Checked = True Then
            A5Value = 0
            A5.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A5Value = 1
            A5.BackColor = Color.Red

        End If

        If BlueRadio.Checked = True Then
            A5Value = 2
            A5.BackColor = Color.Blue

        End If

        If GreenRadio.Checked = True Then
            A5Value = 3
            A5.BackColor = Color.Green
        End If

    End Sub


    ''' <summary>
    ''' Cell A6, which is AgentArray(5, 0). Choosing Vacant sets code 0 and White, the same state
    ''' Clear gives every cell.
    ''' </summary>
    Private Sub A6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.Click

        If VacantRadio.Checked = True Then
            A6Value = 0
            A6.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A6Value = 1
            A6.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A6Value = 2
            A6.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A6Value = 3
            A6.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A7, which is AgentArray(6, 0). Clicking the same cell again with the same radio writes
    ''' identical values, so repeated clicks have no further effect.
    ''' </summary>
    Private Sub A7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.Click

        If VacantRadio.Checked = True Then
            A7Value = 0
            A7.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A7Value = 1
            A7.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A7Value = 2
            A7.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A7Value = 3
            A7.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A8, which is AgentArray(7, 0). The handler leaves Iteration and IterationText alone, so
    ''' editing cells does not reset the iteration count.
    ''' </summary>
    Private Sub A8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A8.Click

        If VacantRadio.Checked = True Then
            A8Value = 0
            A8.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A8Value = 1
            A8.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A8Value = 2
            A8.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A8Value = 3
            A8.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A9, which is AgentArray(8, 0). A8Value and the other cells' fields are not read here,
    ''' so each cell is set on its own.
    ''' </summary>
    Private Sub A9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.Click

        If VacantRadio.Checked = True Then
            A9Value = 0
            A9.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A9Value = 1
            A9.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A9Value = 2
            A9.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A9Value = 3
            A9.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A10, which is AgentArray(9, 0). The code written to A10Value matches the colour set
    ''' beside it: 1 Red, 2 Blue, 3 Green, 0 White.
    ''' </summary>
    Private Sub A10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.Click

        If VacantRadio.Checked = True Then
            A10Value = 0
            A10.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A10Value = 1
            A10.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A10Value = 2
            A10.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A10Value = 3
            A10.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A11, which is AgentArray(10, 0). This handler changes only A11's own value field and
    ''' button colour.
    ''' </summary>
    Private Sub A11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A11.Click

        If VacantRadio.Checked = True Then
            A11Value = 0
            A11.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A11Value = 1
            A11.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A11Value = 2
            A11.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A11Value = 3
            A11.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A12, which is AgentArray(11, 0). Its logic is the same as every other cell handler:
    ''' four separate radio tests, each writing a code and a colour.
    ''' </summary>
    Private Sub A12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A12.Click

        If VacantRadio.Checked = True Then
            A12Value = 0
            A12.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A12Value = 1
            A12.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A12Value = 2
            A12.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A12Value = 3
            A12.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A13, which is AgentArray(12, 0). The value written here replaces whatever code A13Value
    ''' held before, including any code set by other code.
    ''' </summary>
    Private Sub A13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A13.Click

        If VacantRadio.Checked = True Then
            A13Value = 0
            A13.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A13Value = 1
            A13.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A13Value = 2
            A13.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A13Value = 3
            A13.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A14, which is AgentArray(13, 0). Choosing Green stores 3 and paints the button
    ''' Color.Green.
    ''' </summary>
    Private Sub A14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A14.Click

        If VacantRadio.Checked = True Then
            A14Value = 0
            A14.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A14Value = 1
            A14.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A14Value = 2
            A14.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A14Value = 3
            A14.BackColor = Color.Green
        End If

    End Sub

    ''' <summary>
    ''' Cell A15, which is AgentArray(14, 0). Choosing Blue stores 2 and paints the button
    ''' Color.Blue.
    ''' </summary>
    Private Sub A15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A15.Click

        If VacantRadio.Checked = True Then
            A15Value = 0
            A15.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A15Value = 1
            A15.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A15Value = 2
            A15.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A15Value = 3
            A15.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell A16 is the last column of row A, at AgentArray(15, 0). That is the top edge of the
    ''' maximum index 15 in the first dimension.
    ''' </summary>
    Private Sub A16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A16.Click

        If VacantRadio.Checked = True Then
            A16Value = 0
            A16.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            A16Value = 1
            A16.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            A16Value = 2
            A16.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            A16Value = 3
            A16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell B1 starts row B, at AgentArray(0, 1). The second index moves to 1 while the first index
    ''' returns to 0.
    ''' </summary>
    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click

        If VacantRadio.Checked = True Then
            B1Value = 0
            B1.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            B1Value = 1
            B1.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            B1Value = 2
            B1.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            B1Value = 3
            B1.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell B2, which is AgentArray(1, 1). Choosing Red stores code 1 in B2Value and paints the
    ''' button Color.Red.
    ''' </summary>
    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click

        If VacantRadio.Checked = True Then
            B2Value = 0
            B2.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            B2Value = 1
            B2.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            B2Value = 2
            B2.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            B2Value = 3
            B2.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell B3, which is AgentArray(2, 1). Choosing Vacant stores 0 and paints White, which undoes
    ''' an earlier colour on this cell.
    ''' </summary>
    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click

        If VacantRadio.Checked = True Then
            B3Value = 0
            B3.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            B3Value = 1
            B3.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            B3Value = 2
            B3.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            B3Value = 3
            B3.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Cell B4, which is AgentArray(3, 1). It keeps the same pairing of code and colour as every
    ''' handler above, so B4Value and B4's colour stay in agreement.
    ''' </summary>
    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click

        If VacantRadio.Checked = True Then
            B4Value = 0
            B4.BackColor = Color.White

        End If


        If RedRadio.Checked = True Then
            B4Value = 1
            B4.BackColor = Color.Red


        End If

        If BlueRadio.Checked = True Then
            B4Value = 2
            B4.BackColor = Color.Blue


        End If

        If GreenRadio.Checked = True Then
            B4Value = 3
            B4.BackColor = Color.Green
        End If
    End Sub

End Class
