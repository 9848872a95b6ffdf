' Shows each form of the Extensions part and finds the controls its designer declares.
<TestFixture>
Public Class ExtensionsTests

    <Test>
    Public Sub EachFormShowsItsDeclaredControls()
        ' Pairs each form with the names of controls that must each occur exactly once anywhere in
        ' its control tree.
        Dim expected As New Dictionary(Of Form, String()) From {
            {New Extensions.dataSeries(), {"dataR", "Button1", "AllButt", "addButt"}},
            {New Extensions.figure(), {"pic"}},
            {New Extensions.textInput(), {"textI", "OKbutt", "cancelButt"}},
            {New Extensions.wGraph(), {"zgc"}},
            {New Extensions.waitWindow(), {"msg"}}}
        For Each pair In expected
            ' Using disposes each form after it is closed, so no window outlives its check.
            Using f = pair.Key
                f.Show()
                ' DoEvents lets pending show and layout messages run before Visible is checked.
                Application.DoEvents()
                Assert.That(f.Visible, [Is].True, f.Name)
                For Each name In pair.Value
                    Assert.That(f.Controls.Find(name, True), Has.Length.EqualTo(1), $"{f.Name}.{name}")
                Next
                f.Close()
            End Using
        Next
        Using series As New Extensions.dataSeries()
            Dim grid = CType(series.Controls.Find("dataR", True).Single(), DataGridView)
            ' Checks both the column names and their order in the grid.
            Assert.That(grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name), [Is].EqualTo({"pName", "pValue"}))
            Assert.That(grid.ContextMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Name), [Is].EqualTo({"PasteToolStripMenuItem"}))
        End Using
    End Sub

End Class
