Partial Class frmPower
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Bound by its Handles clause to ToolStripButton2's Click event, so that button closes the
    ''' form.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Close raises FormClosing, where a handler can cancel the close, and then FormClosed.
        Close()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
