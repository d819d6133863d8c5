' Uses Handles clauses to attach handlers to the Filter text-change event and to clicks on three
' labels; every handler body is empty, so raising these events changes nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Filter_TextChanged(sender As Object, e As EventArgs) Handles Filter.TextChanged

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub

    Private Sub Label40_Click(sender As Object, e As EventArgs) Handles Label40.Click

    End Sub

    Private Sub Form_Load()

    End Sub
End Class
