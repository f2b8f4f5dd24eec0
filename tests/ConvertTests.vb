Imports App.Text

''' <summary>
''' xUnit builds a new instance for each test, so every test gets its own form and its own random
''' temp folder holding one.rtf, two.txt and an empty out folder, and Dispose deletes that folder.
''' </summary>
Public Class ConvertTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _output As String = Path.Combine(_folder, "out")
    Private ReadOnly _form As MainForm = OpenMainForm()

    ''' <summary>
    ''' Checking _nativeDirectoryRadio loads only the top folder, as the FileListTests theory shows,
    ''' so exactly the two written files are listed before each test starts.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(_output)
        File.WriteAllText(Path.Combine(_folder, "one.rtf"), "one")
        File.WriteAllText(Path.Combine(_folder, "two.txt"), "two")
        _form._searchDirPanel.Visible = True
        _form._selectedDirLabel.Text = _folder
        _form._nativeDirectoryRadio.Checked = True
        _form._loadFilesButton.PerformClick()
        _form._targetFolderTextBox.Text = _output
        _form.btnFolderOption.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    Private Function Status(ByVal name As String) As String
        ' SubItems(2) is the row's status column; Single throws if no row, or more than one row,
        ' carries that name.
        Return _form.lstFiles.Items.Cast(Of ListViewItem)().Single(Function(row) row.Text = name).SubItems(2).Text
    End Function

    <Fact>
    Public Sub DocxGoesIntoANewDatedFolderInsideTheOutputFolder()
        _form._processButton.PerformClick()
        ' With the default options each file becomes .docx in one new subfolder of out; Single
        ' fails if none or several are made.
        Dim dated = Directory.GetDirectories(_output).Single()
        Assert.Equal({"one.docx", "two.docx"}, Directory.GetFiles(dated).Select(AddressOf Path.GetFileName).OrderBy(Function(name) name))
        ' The stub copies the source bytes as they are, so the converted one.docx still reads
        ' "one".
        Assert.Equal("one", File.ReadAllText(Path.Combine(dated, "one.docx")))
        Assert.Equal(StringTable.Text149(), Status("one.rtf"))
        Assert.Equal(StringTable.Text149(), Status("two.txt"))
        Assert.False(_form._processingPanel.Visible)
        Assert.True(_form._processButton.Enabled)
    End Sub

    <Fact>
    Public Sub DocGoesBesideTheOriginals()
        _form.optDoc.Checked = True
        _form._sameFolderCheckBox.Checked = True
        ' Checking the same-folder box must clear the other two folder boxes and disable the
        ' folder button.
        Assert.False(_form._targetFolderCheckBox.Checked OrElse _form._datedFolderCheckBox.Checked OrElse _form._targetFolderButton.Enabled)
        _form._processButton.PerformClick()
        Assert.Equal("two", File.ReadAllText(Path.Combine(_folder, "two.doc")))
        Assert.True(File.Exists(Path.Combine(_folder, "one.doc")))
        ' Nothing may be written to the output folder when the files go beside their originals.
        Assert.Empty(Directory.GetFileSystemEntries(_output))
    End Sub

    <Fact>
    Public Sub AMissingDocumentShowsItsErrorInItsRowAndTheOthersConvert()
        ' The file is already listed, so it fails only at conversion; its row must then hold some
        ' text other than the success status, while two.txt still converts.
        File.Delete(Path.Combine(_folder, "one.rtf"))
        ' Without the dated folder the output goes straight into out, which makes the exact path
        ' checkable.
        _form._datedFolderCheckBox.Checked = False
        _form._processButton.PerformClick()
        Assert.NotEqual(StringTable.Text149(), Status("one.rtf"))
        Assert.NotEqual("", Status("one.rtf"))
        Assert.Equal(StringTable.Text149(), Status("two.txt"))
        Assert.Equal({Path.Combine(_output, "two.docx")}, Directory.GetFiles(_output))
    End Sub

    <Fact>
    Public Sub AMissingOutputFolderAndAnEmptyListEachGiveTheirMessage()
        _form._targetFolderTextBox.Text = ""
        ' An empty target folder with files still listed gives Text155; once the list is cleared,
        ' the same empty target gives Text154, so the empty-list check runs before the folder
        ' check.
        Assert.Equal(StringTable.Text155(), MessageOf(AddressOf _form._processButton.PerformClick))
        _form.cmdClearFileList.PerformClick()
        Assert.Equal(StringTable.Text154(), MessageOf(AddressOf _form._processButton.PerformClick))
        ' Neither refused run may create anything in out.
        Assert.Empty(Directory.GetFileSystemEntries(_output))
    End Sub

End Class
