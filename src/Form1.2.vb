Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Bounds are inclusive upper limits, so (15, 15) makes the 16-by-16 grid, indexed 0 to 15.
    ''' </summary>
    Dim AgentArray(15, 15) As Button

    ''' <summary>
    ''' Likewise six green and ten blue counters.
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
