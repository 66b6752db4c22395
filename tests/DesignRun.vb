Imports System.Reflection
Imports ClosedXML.Excel

''' <summary>
''' One run of the form as a user makes it: a new Form1, shown with its defaults and the path of a
''' new workbook that holds an empty Sheet1. Click answers each dialog that the click opens: an
''' InputBox gets the answer and OK, a message box is read and closed.
''' </summary>
Friend Class DesignRun
    Implements IDisposable

    Public ReadOnly Form As New Form1
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xlsx")

    Public Sub New()
        Using book As New XLWorkbook
            book.AddWorksheet("Sheet1")
            book.SaveAs(Path)
        End Using
        Form.Show()
        Box("TxtFilePath").Text = Path
    End Sub

    Public Function Box(ByVal name As String) As Control
        Return Form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks the named button and gives back the text of each message box it showed.</summary>
    Public Function Click(ByVal button As String, Optional ByVal answer As String = "") As List(Of String)
        Dim said As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot Form AndAlso answered.Add(f)).ToList()
                    Dim input = dialog.Controls.OfType(Of TextBox).FirstOrDefault()
                    If input Is Nothing Then
                        said.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                        dialog.Close()
                    Else
                        input.Text = answer
                        dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            CType(Box(button), Button).PerformClick()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    ''' <summary>The text of a cell of Sheet1, read back from the workbook on disk.</summary>
    Public Function Cell(ByVal address As String) As String
        Using book As New XLWorkbook(Path)
            Return book.Worksheet("Sheet1").Cell(address).GetString()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        IO.File.Delete(Path)
    End Sub

End Class
