''' <summary>
''' Runs the program through its real entry point and, once its message loop first goes idle, checks
''' that the first open form is Form1. The grid must hold three rows with the expected cell text in
''' rows 0 and 2, and every column must be at least as wide as its widest cell's preferred width.
''' Any failure is stored, the form is closed, and the failure is rethrown once the entry point
''' returns.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ProgramShowsActivePlcTagsInFullWidthColumns()
        Dim failure As Exception = Nothing
        Dim check As EventHandler = Nothing
        check = Sub()
                    ' Idle fires repeatedly, so the handler removes itself first and the checks
                    ' run only once.
                    RemoveHandler Application.Idle, check
                    Dim form = Application.OpenForms(0)
                    Try
                        Assert.IsType(Of Form1)(form)
                        Dim grid = CType(form.Controls("DataGridView1"), DataGridView)
                        Assert.Equal(3, grid.Rows.Count)
                        Assert.Equal({"Adresse0", "Symbol 0", "Tag 0", "Type 0"},
                                     grid.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
                        Assert.Equal({"Adresse2", "Symbol 2", "Tag 2", "Type 2"},
                                     grid.Rows(2).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
                        For Each column As DataGridViewColumn In grid.Columns
                            Dim widest = grid.Rows.Cast(Of DataGridViewRow)().Max(Function(r) r.Cells(column.Index).PreferredSize.Width)
                            Assert.True(column.Width >= widest, column.Name & " is " & column.Width & " wide, its cells need " & widest)
                        Next
                    Catch ex As Exception
                        ' The failure is kept instead of thrown so that execution still reaches
                        ' form.Close below.
                        failure = ex
                    End Try
                    form.Close()
                End Sub
        AddHandler Application.Idle, check
        ' The compiler's Main, which runs My.Application and so shows Form1 as the program's start does.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        If failure IsNot Nothing Then Throw failure
    End Sub
End Class
