Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bounds are inclusive upper limits, so (15, 15) makes the 16-by-16 grid, indexed 0 to 15.
    ''' </summary>
    Dim AgentArray(15, 15) As Button

    ''' <summary>
    ''' The neighbour offsets that green (six) and blue (ten) agents move by, filled in Form1_Load.
    ''' </summary>
    Dim GreenCheck(5) As Integer
    Dim BlueCheck(9) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
