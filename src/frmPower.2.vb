Partial Friend Class frmPower
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With no Handles clause, this runs on Load only if attached with AddHandler.
    ''' </summary>
    Private Sub frmPower_Load(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' ToolStripButton9 must be a WithEvents field of this class. Renaming or removing that control
    ''' stops this Handles clause from compiling.
    ''' </summary>
    Private Sub ToolStripButton9_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton9.Click

    End Sub
End Class
