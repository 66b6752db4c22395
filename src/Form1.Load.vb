Partial Public Class Form1

    ''' <summary>
    ''' Attaches RbNit_CheckedChanged, which has no Handles clause of its own.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        AddHandler rbNit.CheckedChanged, AddressOf RbNit_CheckedChanged
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub RbNit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
