Imports App.Text

Public Class FileListTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _form As MainForm = OpenMainForm()

    Public Sub New()
        For Each name In {"a.doc", "b.rtf", "c.txt", "d.pdf", Path.Combine("sub", "e.doc"), Path.Combine("sub", "f.pdf")}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(_folder, name)))
            File.WriteAllText(Path.Combine(_folder, name), name)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    Private Function Rows() As String()
        Return _form.lstFiles.Items.Cast(Of ListViewItem)().Select(Function(row) row.SubItems(1).Text.Substring(_folder.Length + 1)).OrderBy(Function(name) name).ToArray()
    End Function

    <Fact>
    Public Sub AddFilesTakesTheFilesChosenInTheDialog()
        _form.OpenFileDialog.InitialDirectory = _folder
        WithDialog(AddressOf _form.Button48.PerformClick,
                   Sub(dialog)
                       Member(_form.OpenFileDialog, "fileNameComboBox").Text = """a.doc"" ""b.rtf"" ""c.txt"""
                       Invoke(_form.OpenFileDialog, "OnClickOpenSaveButton", Nothing, EventArgs.Empty)
                   End Sub)
        Assert.Equal({"a.doc", "b.rtf", "c.txt"}, Rows())
        Assert.Equal("a.doc", _form.lstFiles.Items(0).Text)
        Assert.Equal("", _form.lstFiles.Items(0).SubItems(2).Text)
        Assert.Equal(StringTable.Text71() & "3", _form.lblFiles.Text)
    End Sub

End Class
