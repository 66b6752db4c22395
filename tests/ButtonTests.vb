''' <summary>
''' Clicks the ReadMe and OK buttons through DesignRun, checking that ReadMe shows one message box
''' holding the expected text and that OK disposes the form.
''' </summary>
Public Class ButtonTests

    <Fact>
    Public Sub ReadMeShowsTheReadMeText()
        Using run As New DesignRun
            Dim said = run.Click("btnReadMe")
            Assert.Single(said)
            Assert.Contains("0 means no PST", said(0))
            Assert.Contains("hold a sheet named Sheet1", said(0))
        End Using
    End Sub

    <Fact>
    Public Sub OKClosesTheForm()
        Using run As New DesignRun
            run.Click("btnOK")
            ' Closing a form shown without ShowDialog also disposes it, so IsDisposed becomes
            ' true.
            Assert.True(run.Form.IsDisposed)
        End Using
    End Sub

End Class
