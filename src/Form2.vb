''' <summary>
''' Dismisses this form from either of two buttons: one hides it, the other closes it.
''' </summary>
Public Class Form2

    Private Sub CloseForm2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseForm2.Click
        ' Hiding keeps the form instance and its control state, so it can be shown again later.
        Me.Hide()
    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DefaultRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultRestore.Click
        ' Close raises the closing events, and a form opened with Show is then disposed.
        Me.Close()
    End Sub
End Class
