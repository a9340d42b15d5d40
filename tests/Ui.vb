''' <summary>
''' Drives a shown Form1 the way a user does: radios, clicks on cells, buttons and menus. Modal
''' message boxes and file dialogs are answered by a Timer that finds them in
''' Application.OpenForms and presses their own buttons.
''' </summary>
Friend Module Ui

    Friend ReadOnly Letters As String = "ABCDEFGHIJKLMNOP"

    Friend Function ShownForm1() As Global.Summit_Sim.Form1
        Dim f As New Global.Summit_Sim.Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The settings window that RUN reads: the program's default instance of Form2.</summary>
    Friend Function Settings() As Global.Summit_Sim.Form2
        Return Global.Summit_Sim.My.MyProject.Forms.Form2
    End Function

    Friend Function Cell(f As Global.Summit_Sim.Form1, name As String) As Button
        Return CType(f.Controls(name), Button)
    End Function

    Friend Sub Place(f As Global.Summit_Sim.Form1, radio As RadioButton, ParamArray names() As String)
        radio.Checked = True
        For Each name In names
            Cell(f, name).PerformClick()
        Next
    End Sub

    Friend Function Count(f As Global.Summit_Sim.Form1, colour As Color) As Integer
        Count = 0
        For Each letter In Letters
            For row = 1 To 16
                If Cell(f, letter & row).BackColor = colour Then Count += 1
            Next
        Next
    End Function

    Friend Sub Run(f As Global.Summit_Sim.Form1, rounds As Integer)
        f.RunCount.Text = CStr(rounds)
        f.RunButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action while a Timer presses, in turn, the button with each given text on the
    ''' modal window then open. The press is posted, so a box that it opens is answered on a later
    ''' tick. Returns each answered window as its caption, a line break and, for a message box, its
    ''' text.
    ''' </summary>
    Friend Function Answering(action As Action, ParamArray answers() As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim pressed As Form = Nothing
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box Is pressed OrElse Not box.Visible OrElse TypeOf box Is Global.Summit_Sim.Form1 OrElse TypeOf box Is Global.Summit_Sim.Form2 Then Continue For
                    Dim button = FindButton(box, answers(seen.Count))
                    If button Is Nothing Then Continue For
                    Dim text = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    seen.Add(box.Text & vbLf & If(text Is Nothing, "", CStr(text.GetValue(box))))
                    pressed = box
                    If seen.Count = answers.Length Then timer.Stop()
                    box.BeginInvoke(New Action(AddressOf button.PerformClick))
                    Exit For
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Function FindButton(parent As Control, text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Visible AndAlso child.Text = text Then Return CType(child, Button)
            Dim inner = FindButton(child, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

End Module

''' <summary>Each test gets a shown Form1 and, afterwards, a fresh default Form2.</summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly f As Global.Summit_Sim.Form1 = ShownForm1()

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not f.IsDisposed Then f.Close()
        Global.Summit_Sim.My.MyProject.Forms.Form2 = Nothing
    End Sub

End Class
