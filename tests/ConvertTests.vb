Imports App.Text

Public Class ConvertTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _output As String = Path.Combine(_folder, "out")
    Private ReadOnly _form As MainForm = OpenMainForm()

    Public Sub New()
        Directory.CreateDirectory(_output)
        File.WriteAllText(Path.Combine(_folder, "one.rtf"), "one")
        File.WriteAllText(Path.Combine(_folder, "two.txt"), "two")
        _form.Panel07.Visible = True
        _form.Label16.Text = _folder
        _form.RadioButton13.Checked = True
        _form.Button27.PerformClick()
        _form.TextBox05.Text = _output
        _form.btnFolderOption.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    Private Function Status(ByVal name As String) As String
        Return _form.lstFiles.Items.Cast(Of ListViewItem)().Single(Function(row) row.Text = name).SubItems(2).Text
    End Function

    <Fact>
    Public Sub DocxGoesIntoANewDatedFolderInsideTheOutputFolder()
        _form.Button04.PerformClick()
        Dim dated = Directory.GetDirectories(_output).Single()
        Assert.Equal({"one.docx", "two.docx"}, Directory.GetFiles(dated).Select(AddressOf Path.GetFileName).OrderBy(Function(name) name))
        Assert.Equal("one", File.ReadAllText(Path.Combine(dated, "one.docx")))
        Assert.Equal(StringTable.Text149(), Status("one.rtf"))
        Assert.Equal(StringTable.Text149(), Status("two.txt"))
        Assert.False(_form.PreviewPanel.Visible)
        Assert.True(_form.Button04.Enabled)
    End Sub

    <Fact>
    Public Sub DocGoesBesideTheOriginals()
        _form.optDoc.Checked = True
        _form.ShowHiddenCheckBox.Checked = True
        Assert.False(_form.CheckBox06.Checked OrElse _form.EnableCheckBox.Checked OrElse _form.Button03.Enabled)
        _form.Button04.PerformClick()
        Assert.Equal("two", File.ReadAllText(Path.Combine(_folder, "two.doc")))
        Assert.True(File.Exists(Path.Combine(_folder, "one.doc")))
        Assert.Empty(Directory.GetFileSystemEntries(_output))
    End Sub

    <Fact>
    Public Sub AMissingDocumentShowsItsErrorInItsRowAndTheOthersConvert()
        File.Delete(Path.Combine(_folder, "one.rtf"))
        _form.EnableCheckBox.Checked = False
        _form.Button04.PerformClick()
        Assert.NotEqual(StringTable.Text149(), Status("one.rtf"))
        Assert.NotEqual("", Status("one.rtf"))
        Assert.Equal(StringTable.Text149(), Status("two.txt"))
        Assert.Equal({Path.Combine(_output, "two.docx")}, Directory.GetFiles(_output))
    End Sub

    <Fact>
    Public Sub AMissingOutputFolderAndAnEmptyListEachGiveTheirMessage()
        _form.TextBox05.Text = ""
        Assert.Equal(StringTable.Text155(), MessageOf(AddressOf _form.Button04.PerformClick))
        _form.cmdClearFileList.PerformClick()
        Assert.Equal(StringTable.Text154(), MessageOf(AddressOf _form.Button04.PerformClick))
        Assert.Empty(Directory.GetFileSystemEntries(_output))
    End Sub

End Class
