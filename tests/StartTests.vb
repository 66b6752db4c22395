<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above disables xUnit parallelization, so these tests run one at a time.
''' Each test creates its own Form1 and disposes it through Using.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub OpensWithItsDefaults()
        Using form As New Form1
            form.Show()
            Assert.Equal("  ACTIVATED SLUDGE PROCESS DESIGN", form.Text)
            Assert.Equal("50", form.Controls.Find("TxtPOP", True)(0).Text)
            Assert.Equal("200", form.Controls.Find("txtPEDWF", True)(0).Text)
            Assert.True(CType(form.Controls.Find("rbNonNit", True)(0), RadioButton).Checked)
        End Using
    End Sub

End Class
