Partial Public Class Form1

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' This method has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub RbNit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
