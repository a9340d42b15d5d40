' Holds the main window's state as fields: 55 button references, a progress bar and its label, a
' writer and a reader for text streams, 256 integer fields named by a letter A to P and a number 1
' to 16, and a set of loop, move and count variables. No method is declared here, so the fields
' only carry values between whatever methods of the form read and write them. Every Integer field
' starts at 0 and every object field starts as Nothing until assigned. Importing System.IO lets
' StreamWriter and StreamReader be named without their namespace.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these buttons. WithEvents lets methods of
    ''' this class bind to their events through a Handles clause, and assigning a new control to
    ''' such a field moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents A3 As System.Windows.Forms.Button
    Friend WithEvents M3 As System.Windows.Forms.Button
    Friend WithEvents N3 As System.Windows.Forms.Button
    Friend WithEvents O3 As System.Windows.Forms.Button
    Friend WithEvents P3 As System.Windows.Forms.Button
    Friend WithEvents B3 As System.Windows.Forms.Button
    Friend WithEvents C4 As System.Windows.Forms.Button
    Friend WithEvents D4 As System.Windows.Forms.Button
    Friend WithEvents E4 As System.Windows.Forms.Button
    Friend WithEvents F4 As System.Windows.Forms.Button
    Friend WithEvents G4 As System.Windows.Forms.Button
    Friend WithEvents H4 As System.Windows.Forms.Button
    Friend WithEvents I4 As System.Windows.Forms.Button
    Friend WithEvents J4 As System.Windows.Forms.Button
    Friend WithEvents K4 As System.Windows.Forms.Button
    Friend WithEvents L4 As System.Windows.Forms.Button
    ''' <summary>
    ''' The buttons share the letter and digit naming of the Value fields below, but only 55 are
    ''' declared, running from A3 to C7 in this mixed letter order. Many Value fields, A1Value for
    ''' one, therefore have no button of the same name.
    ''' </summary>
    Friend WithEvents A4 As System.Windows.Forms.Button
    Friend WithEvents M4 As System.Windows.Forms.Button
    Friend WithEvents N4 As System.Windows.Forms.Button
    Friend WithEvents O4 As System.Windows.Forms.Button
    Friend WithEvents P4 As System.Windows.Forms.Button
    Friend WithEvents B4 As System.Windows.Forms.Button
    Friend WithEvents C5 As System.Windows.Forms.Button
    Friend WithEvents D5 As System.Windows.Forms.Button
    Friend WithEvents E5 As System.Windows.Forms.Button
    Friend WithEvents F5 As System.Windows.Forms.Button
    Friend WithEvents G5 As System.Windows.Forms.Button
    Friend WithEvents H5 As System.Windows.Forms.Button
    Friend WithEvents I5 As System.Windows.Forms.Button
    Friend WithEvents J5 As System.Windows.Forms.Button
    Friend WithEvents K5 As System.Windows.Forms.Button
    Friend WithEvents L5 As System.Windows.Forms.Button
    Friend WithEvents A5 As System.Windows.Forms.Button
    Friend WithEvents M5 As System.Windows.Forms.Button
    Friend WithEvents N5 As System.Windows.Forms.Button
    Friend WithEvents O5 As System.Windows.Forms.Button
    Friend WithEvents P5 As System.Windows.Forms.Button
    Friend WithEvents B5 As System.Windows.Forms.Button
    Friend WithEvents C6 As System.Windows.Forms.Button
    Friend WithEvents D6 As System.Windows.Forms.Button
    Friend WithEvents E6 As System.Windows.Forms.Button
    Friend WithEvents F6 As System.Windows.Forms.Button
    Friend WithEvents G6 As System.Windows.Forms.Button
    Friend WithEvents H6 As System.Windows.Forms.Button
    Friend WithEvents I6 As System.Windows.Forms.Button
    Friend WithEvents J6 As System.Windows.Forms.Button
    Friend WithEvents K6 As System.Windows.Forms.Button
    Friend WithEvents L6 As System.Windows.Forms.Button
    Friend WithEvents A6 As System.Windows.Forms.Button
    Friend WithEvents M6 As System.Windows.Forms.Button
    Friend WithEvents N6 As System.Windows.Forms.Button
    Friend WithEvents O6 As System.Windows.Forms.Button
    Friend WithEvents P6 As System.Windows.Forms.Button
    Friend WithEvents B6 As System.Windows.Forms.Button
    ''' <summary>
    ''' C7 is the last of the 55 buttons, so a control added in the same pattern needs its own field
    ''' here for a Handles clause to reach it.
    ''' </summary>
    Friend WithEvents C7 As System.Windows.Forms.Button
    ''' <summary>
    ''' PBCount and lblProgressBar follow the same Friend WithEvents rule as the buttons, so other
    ''' code in the assembly can set them and this class can handle their events.
    ''' </summary>
    Friend WithEvents PBCount As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgressBar As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim makes both stream fields Private. They stay Nothing until assigned, so
    ''' using either before a file is opened throws NullReferenceException. A StreamWriter buffers
    ''' its text, so data reaches the file only after a flush or close.
    ''' </summary>
    Dim dataStreamWriter As StreamWriter
    Dim dataStreamReader As StreamReader

    ''' <summary>
    ''' Each name here carries its own As Integer, so all sixteen A fields are Integers starting at
    ''' 0. They are separate fields rather than an array, so a loop counter cannot index them
    ''' directly, and each cell needs its own named reference.
    ''' </summary>
    Dim A1Value As Integer, A2Value As Integer, A3Value As Integer, A4Value As Integer, A5Value As Integer, A6Value As Integer
    Dim A7Value As Integer, A8Value As Integer, A9Value As Integer, A10Value As Integer, A11Value As Integer, A12Value As Integer
    Dim A13Value As Integer, A14Value As Integer, A15Value As Integer, A16Value As Integer

    ''' <summary>
    ''' The B row repeats the A pattern, numbers 1 to 16, declared six, six and then four to a line.
    ''' Rows C to P below do the same.
    ''' </summary>
    Dim B1Value As Integer, B2Value As Integer, B3Value As Integer, B4Value As Integer, B5Value As Integer, B6Value As Integer
    Dim B7Value As Integer, B8Value As Integer, B9Value As Integer, B10Value As Integer, B11Value As Integer, B12Value As Integer
    Dim B13Value As Integer, B14Value As Integer, B15Value As Integer, B16Value As Integer

    Dim C1Value As Integer, C2Value As Integer, C3Value As Integer, C4Value As Integer, C5Value As Integer, C6Value As Integer
    Dim C7Value As Integer, C8Value As Integer, C9Value As Integer, C10Value As Integer, C11Value As Integer, C12Value As Integer
    Dim C13Value As Integer, C14Value As Integer, C15Value As Integer, C16Value As Integer

    Dim D1Value As Integer, D2Value As Integer, D3Value As Integer, D4Value As Integer, D5Value As Integer, D6Value As Integer
    Dim D7Value As Integer, D8Value As Integer, D9Value As Integer, D10Value As Integer, D11Value As Integer, D12Value As Integer
    Dim D13Value As Integer, D14Value As Integer, D15Value As Integer, D16Value As Integer

    Dim E1Value As Integer, E2Value As Integer, E3Value As Integer, E4Value As Integer, E5Value As Integer, E6Value As Integer
    Dim E7Value As Integer, E8Value As Integer, E9Value As Integer, E10Value As Integer, E11Value As Integer, E12Value As Integer
    Dim E13Value As Integer, E14Value As Integer, E15Value As Integer, E16Value As Integer

    Dim F1Value As Integer, F2Value As Integer, F3Value As Integer, F4Value As Integer, F5Value As Integer, F6Value As Integer
    Dim F7Value As Integer, F8Value As Integer, F9Value As Integer, F10Value As Integer, F11Value As Integer, F12Value As Integer
    Dim F13Value As Integer, F14Value As Integer, F15Value As Integer, F16Value As Integer

    Dim G1Value As Integer, G2Value As Integer, G3Value As Integer, G4Value As Integer, G5Value As Integer, G6Value As Integer
    Dim G7Value As Integer, G8Value As Integer, G9Value As Integer, G10Value As Integer, G11Value As Integer, G12Value As Integer
    Dim G13Value As Integer, G14Value As Integer, G15Value As Integer, G16Value As Integer

    Dim H1Value As Integer, H2Value As Integer, H3Value As Integer, H4Value As Integer, H5Value As Integer, H6Value As Integer
    Dim H7Value As Integer, H8Value As Integer, H9Value As Integer, H10Value As Integer, H11Value As Integer, H12Value As Integer
    Dim H13Value As Integer, H14Value As Integer, H15Value As Integer, H16Value As Integer

    Dim I1Value As Integer, I2Value As Integer, I3Value As Integer, I4Value As Integer, I5Value As Integer, I6Value As Integer
    Dim I7Value As Integer, I8Value As Integer, I9Value As Integer, I10Value As Integer, I11Value As Integer, I12Value As Integer
    Dim I13Value As Integer, I14Value As Integer, I15Value As Integer, I16Value As Integer

    Dim J1Value As Integer, J2Value As Integer, J3Value As Integer, J4Value As Integer, J5Value As Integer, J6Value As Integer
    Dim J7Value As Integer, J8Value As Integer, J9Value As Integer, J10Value As Integer, J11Value As Integer, J12Value As Integer
    Dim J13Value As Integer, J14Value As Integer, J15Value As Integer, J16Value As Integer

    Dim K1Value As Integer, K2Value As Integer, K3Value As Integer, K4Value As Integer, K5Value As Integer, K6Value As Integer
    Dim K7Value As Integer, K8Value As Integer, K9Value As Integer, K10Value As Integer, K11Value As Integer, K12Value As Integer
    Dim K13Value As Integer, K14Value As Integer, K15Value As Integer, K16Value As Integer

    Dim L1Value As Integer, L2Value As Integer, L3Value As Integer, L4Value As Integer, L5Value As Integer, L6Value As Integer
    Dim L7Value As Integer, L8Value As Integer, L9Value As Integer, L10Value As Integer, L11Value As Integer, L12Value As Integer
    Dim L13Value As Integer, L14Value As Integer, L15Value As Integer, L16Value As Integer

    Dim M1Value As Integer, M2Value As Integer, M3Value As Integer, M4Value As Integer, M5Value As Integer, M6Value As Integer
    Dim M7Value As Integer, M8Value As Integer, M9Value As Integer, M10Value As Integer, M11Value As Integer, M12Value As Integer
    Dim M13Value As Integer, M14Value As Integer, M15Value As Integer, M16Value As Integer

    Dim N1Value As Integer, N2Value As Integer, N3Value As Integer, N4Value As Integer, N5Value As Integer, N6Value As Integer
    Dim N7Value As Integer, N8Value As Integer, N9Value As Integer, N10Value As Integer, N11Value As Integer, N12Value As Integer
    Dim N13Value As Integer, N14Value As Integer, N15Value As Integer, N16Value As Integer

    Dim O1Value As Integer, O2Value As Integer, O3Value As Integer, O4Value As Integer, O5Value As Integer, O6Value As Integer
    Dim O7Value As Integer, O8Value As Integer, O9Value As Integer, O10Value As Integer, O11Value As Integer, O12Value As Integer
    Dim O13Value As Integer, O14Value As Integer, O15Value As Integer, O16Value As Integer

    ''' <summary>
    ''' P is the sixteenth letter, so rows A to P with sixteen numbers each give 256 Value fields in
    ''' all.
    ''' </summary>
    Dim P1Value As Integer, P2Value As Integer, P3Value As Integer, P4Value As Integer, P5Value As Integer, P6Value As Integer
    Dim P7Value As Integer, P8Value As Integer, P9Value As Integer, P10Value As Integer, P11Value As Integer, P12Value As Integer
    Dim P13Value As Integer, P14Value As Integer, P15Value As Integer, P16Value As Integer

    ''' <summary>
    ''' These counters and loop variables are fields rather than locals, so their values persist
    ''' between calls and are shared by every method of the form. Two methods that use the same one,
    ''' such as XLoop or YLoop, work on a single shared value.
    ''' </summary>
    Dim Iteration As Integer, HappyCount As Integer, IntRunCount As Integer, RunLoop As Integer, YLoop As Integer
    ''' <summary>
    ''' The Move fields come in Y and X pairs, one pair each for the R, B and G prefixes.
    ''' </summary>
    Dim XLoop As Integer, YRMove As Integer, XRMove As Integer, YBMove As Integer, XBMove As Integer, YGMove As Integer, XGMove As Integer
    ''' <summary>
    ''' The MoveCheck and MoveSet fields use the same three-way split by prefix as the move pairs
    ''' above, and all of them start at 0.
    ''' </summary>
    Dim RMoveCheck As Integer, BMoveCheck As Integer, GMoveCheck As Integer, RedMoveSet As Integer, BlueMoveSet As Integer, GreenMoveSet As Integer
    Dim RedHappy As Integer, BlueHappy As Integer, GreenHappy As Integer, GreenBlock As Integer, BlueBlock As Integer, GreenNearCount As Integer
    ''' <summary>
    ''' BlueNearCount sits alone on its line but is an ordinary Integer field like the rest. The
    ''' Block and NearCount fields exist only in Green and Blue forms, with no Red counterpart.
    ''' </summary>
    Dim BlueNearCount As Integer

    ''' <summary>
    ''' SeekColor is a System.Drawing.Color structure, so it can never be Nothing. Compare it with =
    ''' or Equals, not Is.
    ''' </summary>
    Dim SeekColor As Color
    ''' <summary>
    ''' In VB.NET one As clause covers every name before it, so both strRuleString and
    ''' strAboutString are String. They start as Nothing, so calling a String method on either
    ''' before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim strRuleString, strAboutString As String

End Class
