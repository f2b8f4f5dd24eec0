Imports App.Text

Public Class FileListTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder per instance keeps tests from seeing each other's files.
    ''' </summary>
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _form As MainForm = OpenMainForm()

    Public Sub New()
        ' Six files of four types, two of them in sub, let the filters and the subfolder option
        ' each leave out something visible.
        For Each name In {"a.doc", "b.rtf", "c.txt", "d.pdf", Path.Combine("sub", "e.doc"), Path.Combine("sub", "f.pdf")}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(_folder, name)))
            File.WriteAllText(Path.Combine(_folder, name), name)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    ''' <summary>The filter check boxes are Private to the form.</summary>
    Private Function Box(ByVal name As String) As CheckBox
        ' The field looked up carries one more leading underscore than the name passed, so
        ' Box("_wordFilesCheckBox") reads "__wordFilesCheckBox".
        Return Member(_form, "_" & name)
    End Function

    Private Function Rows() As String()
        ' Column 1 holds the full path; cutting the folder and its separator gives the relative
        ' name, e.g. <folder>\sub\e.doc becomes sub\e.doc, and sorting makes the result
        ' independent of the list's order.
        Return _form.lstFiles.Items.Cast(Of ListViewItem)().Select(Function(row) row.SubItems(1).Text.Substring(_folder.Length + 1)).OrderBy(Function(name) name).ToArray()
    End Function

    <Fact>
    Public Sub AddFilesTakesTheFilesChosenInTheDialog()
        _form.OpenFileDialog.InitialDirectory = _folder
        WithDialog(AddressOf _form._addFilesButton.PerformClick,
                   Sub(dialog)
                       ' Typing three quoted names into the dialog's file-name box and calling its
                       ' open-button handler selects them as a user would; InitialDirectory makes
                       ' the bare names resolve inside the test folder.
                       Member(_form.OpenFileDialog, "fileNameComboBox").Text = """a.doc"" ""b.rtf"" ""c.txt"""
                       Invoke(_form.OpenFileDialog, "OnClickOpenSaveButton", Nothing, EventArgs.Empty)
                   End Sub)
        Assert.Equal({"a.doc", "b.rtf", "c.txt"}, Rows())
        Assert.Equal("a.doc", _form.lstFiles.Items(0).Text)
        ' A freshly added row shows the bare file name as its text and an empty status column.
        Assert.Equal("", _form.lstFiles.Items(0).SubItems(2).Text)
        ' The count label is Text71 followed directly by the number of rows.
        Assert.Equal(StringTable.Text71() & "3", _form.lblFiles.Text)
    End Sub

    <Fact>
    Public Sub AddFolderOpensItsPanelAndAddsTheFolderTree()
        _form.FolderBrowser.SelectedPath = _folder
        ' Choosing the folder only opens the panel and shows the path; nothing is listed until
        ' _loadFilesButton is clicked, which also hides the panel.
        WithDialog(AddressOf _form.cmdAddFolder.PerformClick, Sub(dialog) Invoke(_form.FolderBrowser, "OnClickOKButton", Nothing, EventArgs.Empty))
        Assert.True(_form._searchDirPanel.Visible)
        Assert.Equal(_folder, _form._selectedDirLabel.Text)
        _form._loadFilesButton.PerformClick()
        Assert.False(_form._searchDirPanel.Visible)
        Assert.Equal({"a.doc", "b.rtf", "c.txt", "d.pdf", Path.Combine("sub", "e.doc"), Path.Combine("sub", "f.pdf")}, Rows())
        Assert.Equal(StringTable.Text71() & "6", _form.lblFiles.Text)
    End Sub

    <Theory>
    <InlineData("_wordFilesCheckBox", False, "a.doc b.rtf c.txt")>
    <InlineData("_loadOnlyCheckBox", True, "a.doc sub/e.doc")>
    Public Sub FolderFiltersKeepTheListedTypesOrTheChosenOne(ByVal filter As String, ByVal subfolders As Boolean, ByVal expected As String)
        _form._searchDirPanel.Visible = True
        _form._selectedDirLabel.Text = _folder
        Box(filter).Checked = True
        ' The combo box is set in both cases but should matter only when the single-type box is
        ' checked.
        _form._loadOnlyComboBox.SelectedItem = ".doc"
        _form._nativeDirectoryRadio.Checked = Not subfolders
        _form._loadFilesButton.PerformClick()
        Assert.Equal(expected.Replace("/", Path.DirectorySeparatorChar).Split(" "c), Rows())
    End Sub

    <Fact>
    Public Sub FilterCheckBoxesAreOneChoiceAndOnlyTheSingleTypeEnablesItsList()
        Box("_loadOnlyCheckBox").Checked = True
        ' The three boxes act as one choice: checking one clears the others, and unchecking word
        ' files leaves none checked.
        Assert.False(Box("_allFilesCheckBox").Checked OrElse Box("_wordFilesCheckBox").Checked)
        Assert.True(_form._loadOnlyComboBox.Enabled)
        Box("_wordFilesCheckBox").Checked = True
        Assert.False(Box("_loadOnlyCheckBox").Checked OrElse Box("_allFilesCheckBox").Checked OrElse _form._loadOnlyComboBox.Enabled)
        Box("_wordFilesCheckBox").Checked = False
        Assert.False(Box("_loadOnlyCheckBox").Checked OrElse Box("_allFilesCheckBox").Checked)
    End Sub

    Private Sub AddTheFolder()
        _form._searchDirPanel.Visible = True
        _form._selectedDirLabel.Text = _folder
        _form._nativeDirectoryRadio.Checked = True
        _form._loadFilesButton.PerformClick()
        ' The top folder gives a.doc, b.rtf, c.txt and d.pdf in that order, so index 1 selects
        ' b.rtf.
        _form.lstFiles.Items(1).Selected = True
    End Sub

    <Fact>
    Public Sub RemoveTakesOnlyTheSelectedRowByButtonMenuOrDeleteKey()
        AddTheFolder()
        _form.cmdRemoveSelected.PerformClick()
        Assert.Equal({"a.doc", "c.txt", "d.pdf"}, Rows())
        Assert.Equal(StringTable.Text71() & "3", _form.lblFiles.Text)

        ' After b.rtf is gone, index 1 is c.txt; it is selected and focused before the
        ' right-click.
        _form.lstFiles.Items(1).Selected = True
        _form.lstFiles.FocusedItem = _form.lstFiles.Items(1)
        ' The point lies 2 pixels inside the row's corner, so the mouse-up lands on that row and
        ' opens the context menu.
        Dim spot = _form.lstFiles.Items(1).Bounds.Location + New Drawing.Size(2, 2)
        Invoke(_form.lstFiles, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, spot.X, spot.Y, 0))
        Assert.True(_form._filesContextMenu.Visible)
        _form._deleteMenuItem.PerformClick()
        Assert.Equal({"a.doc", "d.pdf"}, Rows())

        _form.lstFiles.Items(0).Selected = True
        ' OnKeyDown is raised directly with Delete, removing a.doc, the selected row at index 0.
        Invoke(_form.lstFiles, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({"d.pdf"}, Rows())
        Assert.Equal(StringTable.Text71() & "1", _form.lblFiles.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheListAndTheCount()
        AddTheFolder()
        _form.cmdClearFileList.PerformClick()
        Assert.Empty(_form.lstFiles.Items)
        ' After clearing, the label is Text71 alone, with no "0" appended.
        Assert.Equal(StringTable.Text71(), _form.lblFiles.Text)
    End Sub

End Class
