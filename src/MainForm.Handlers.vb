' Holds the main window's event handlers and the batch conversion they drive. Files enter lstFiles
' as rows through AddFiles or AddFolderFiles. StartExport checks the inputs, picks _baseFolder and
' calls StartConversion, which runs SaveWorker and pumps messages until the worker finishes. On
' the worker, ProcessFiles walks the rows and sets _currentItem and _documentPath before each
' RunExport. RunExport opens that file in a late-bound automation object, saves it under a new
' name and writes progress into the row's third cell through SetTextSafe. A Load handler also
' starts a background request whose reply fills _lastSavedPath and AppSettings, and
' WaitForResponse waits on that reply.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports App.Text
Imports Newtonsoft.Json

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Converts the one file named by _documentPath, so ProcessFiles must set it and _currentItem
    ''' first. The late-bound object is created once and kept in _lateBoundTarget, and later files
    ''' reuse that instance. Errors after creation are caught, written to the row's status cell and
    ''' recorded in _hadError, so the loop in ProcessFiles goes on with the next row.
    ''' </summary>
    Private Sub RunExport()


        Dim outputPath As String
        Dim fileName As String
        Dim extension As String


        ' Overwritten below from _saveAsDocx before it is used.
        Dim fileFormat As Integer = 0

        ' Reset for every file, because RunExport runs once per row.
        _processedCount2 = 0

        If _lateBoundTarget Is Nothing Then

            _lateBoundTarget = CreateObject(StringTable.Text113(), StringTable.Text35())
            CallByName(_lateBoundTarget, StringTable.Text114(), CallType.Let, False)

        End If

        Try

            ' The same property is set to False on every call, not only at creation, so a reused
            ' instance starts each file from that state.
            CallByName(_lateBoundTarget, StringTable.Text114(), CallType.Let, False)

            Try

                ' The value read through Text19 selects the open method: 11 or less uses Text116,
                ' anything above uses Text129. Both get the same twelve arguments.
                If CallByName(_lateBoundTarget, StringTable.Text19(), CallType.Get) <= 11 Then

                    Dim documents As Object = CallByName(_lateBoundTarget, StringTable.Text115(), CallType.Get)
                    ' InvokeMember passes the values as named arguments. The last array gives one
                    ' name per value, in the same order, so adding or removing a value means
                    ' changing both arrays together.
                    documents.GetType().InvokeMember(StringTable.Text116(), BindingFlags.InvokeMethod, Nothing, documents, _
                                      New Object() {_documentPath, False, False, False, StringTable.Text35(), _
                                                    StringTable.Text35(), False, StringTable.Text35(), StringTable.Text35(), 0, _
                                                    65001, False}, _
                                      Nothing, Nothing, _
                                      New String() {StringTable.Text117(), StringTable.Text118(), StringTable.Text119(), StringTable.Text120(), _
                                                    StringTable.Text121(), StringTable.Text122(), StringTable.Text123(), StringTable.Text124(), _
                                                    StringTable.Text125(), StringTable.Text126(), StringTable.Text127(), StringTable.Text128()})


                Else

                    Dim documents As Object = CallByName(_lateBoundTarget, StringTable.Text115(), CallType.Get)
                    documents.GetType().InvokeMember(StringTable.Text129(), BindingFlags.InvokeMethod, Nothing, documents, _
                                      New Object() {_documentPath, False, False, False, StringTable.Text35(), _
                                                    StringTable.Text35(), False, StringTable.Text35(), StringTable.Text35(), 0, _
                                                    65001, False}, _
                                      Nothing, Nothing, _
                                      New String() {StringTable.Text117(), StringTable.Text118(), StringTable.Text119(), StringTable.Text120(), _
                                                    StringTable.Text121(), StringTable.Text122(), StringTable.Text123(), StringTable.Text124(), _
                                                    StringTable.Text125(), StringTable.Text126(), StringTable.Text127(), StringTable.Text128()})

                End If


            Catch ex As Exception

                ' If the chosen open call throws, the open is retried with Text116 and the same
                ' arguments. An error from this retry goes to the outer Catch.
                Dim documents As Object = CallByName(_lateBoundTarget, StringTable.Text115(), CallType.Get)
                documents.GetType().InvokeMember(StringTable.Text116(), BindingFlags.InvokeMethod, Nothing, documents, _
                                      New Object() {_documentPath, False, False, False, StringTable.Text35(), _
                                                    StringTable.Text35(), False, StringTable.Text35(), StringTable.Text35(), 0, _
                                                    65001, False}, _
                                      Nothing, Nothing, _
                                      New String() {StringTable.Text117(), StringTable.Text118(), StringTable.Text119(), StringTable.Text120(), _
                                                    StringTable.Text121(), StringTable.Text122(), StringTable.Text123(), StringTable.Text124(), _
                                                    StringTable.Text125(), StringTable.Text126(), StringTable.Text127(), StringTable.Text128()})


            End Try


            ' Both properties are set on the object read through Text131, the same object used as
            ' activeDocument below, so this relies on the open having made a document current.
            CallByName(CallByName(_lateBoundTarget, StringTable.Text131(), CallType.Get), StringTable.Text132(), CallType.Let, False)
            CallByName(CallByName(_lateBoundTarget, StringTable.Text131(), CallType.Get), StringTable.Text133(), CallType.Let, False)

            If _targetFolderCheckBox.Checked = False Then

                ' This builds the output path without an extension. For C:\in\a.rtf the name is
                ' "a.rtf" and the extension ".rtf", so Left keeps 5 - 4 = 1 character and gives
                ' "a". A file with no extension keeps its whole name. _documentPath no longer
                ' names the source file after this.
                outputPath = Path.GetDirectoryName(_documentPath) & StringTable.Text134()
                fileName = Path.GetFileName(_documentPath)
                extension = Path.GetExtension(_documentPath)
                outputPath &= Microsoft.VisualBasic.Left(fileName, Len(fileName) - Len(extension))
                _documentPath = outputPath

            Else

                ' Strips the name as in the other branch, but places it under _baseFolder, which
                ' StartExport set to the chosen folder or its dated subfolder. Text134 joins the
                ' folder and the name.
                outputPath = _baseFolder & StringTable.Text134()
                fileName = Path.GetFileName(_documentPath)
                extension = Path.GetExtension(_documentPath)
                outputPath &= Microsoft.VisualBasic.Left(fileName, Len(fileName) - Len(extension))
                _documentPath = outputPath

            End If

            ' RunExport runs on the SaveWorker thread, so label and cell updates go through
            ' SetTextSafe.
            SetTextSafe(_processStatusLabel, _processStatusLabel, StringTable.Text135())

            ' _saveAsDocx selects format code 12 with suffix Text136, otherwise 0 with Text137.
            ' The code is passed as the second save argument.
            If _saveAsDocx Then

                fileFormat = 12
                ' _documentPath now holds the folder and base name, so the suffix completes the
                ' output file name.
                outputPath = _documentPath & StringTable.Text136()

            Else

                fileFormat = 0
                outputPath = _documentPath & StringTable.Text137()

            End If

            Dim activeDocument As Object = CallByName(_lateBoundTarget, StringTable.Text131(), CallType.Get)
            ' Saves to outputPath. The second value is fileFormat, and the eleven values pair by
            ' position with the eleven parameter names.
            activeDocument.GetType().InvokeMember(StringTable.Text138(), BindingFlags.InvokeMethod, Nothing, activeDocument, _
                                      New Object() {outputPath, fileFormat, False, StringTable.Text35(), False, _
                                                    StringTable.Text35(), False, False, False, False, False}, _
                                      Nothing, Nothing, _
                                      New String() {StringTable.Text117(), StringTable.Text139(), StringTable.Text140(), StringTable.Text141(), _
                                                    StringTable.Text120(), StringTable.Text142(), StringTable.Text143(), StringTable.Text144(), _
                                                    StringTable.Text145(), StringTable.Text146(), StringTable.Text147()})
            ' After the save returns, the row's status cell shows Text135, the same text the
            ' status label got before saving.
            SetTextSafe(lstFiles, _currentItem.SubItems(2), StringTable.Text135())
            ' Calls Text148 on the current object before the closing step below.
            CallByName(CallByName(_lateBoundTarget, StringTable.Text131(), CallType.Get), StringTable.Text148(), CallType.Method)

            SetTextSafe(lstFiles, _currentItem.SubItems(2), StringTable.Text149())
            ' Text150 gets True here, while the Catch calls the same method with False.
            CallByName(CallByName(_lateBoundTarget, StringTable.Text131(), CallType.Get), StringTable.Text150(), CallType.Method, True)


        Catch ex As Exception

            ' The row shows why this file failed. _hadError is never set back to False in this
            ' file, so it stays True for the rest of the run.
            SetTextSafe(lstFiles, _currentItem.SubItems(2), ex.Message)
            _hadError = True

            ' A document that opened but failed later is closed without saving, so that it does
            ' not stay open in the hidden instance. When opening failed, none is open to close.
            Try
                CallByName(CallByName(_lateBoundTarget, StringTable.Text131(), CallType.Get), StringTable.Text150(), CallType.Method, False)
            Catch
            End Try

        End Try

    End Sub

    ''' <summary>
    ''' Sets _confirmed only on Yes. On No the flag keeps its earlier value, so an earlier
    ''' confirmation is not undone.
    ''' </summary>
    Private Sub AskConfirmation(ByVal sender As Object, ByVal e As EventArgs)

        Dim result As DialogResult

        result = MessageBox.Show(StringTable.Text151(), StringTable.Text152(), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = Windows.Forms.DialogResult.Yes Then
            _confirmed = True
        End If

    End Sub

    Private Sub BrowseFolder(ByVal sender As Object, ByVal e As EventArgs) Handles _targetFolderButton.Click

        FolderBrowser.Description = StringTable.Text153()
        ' The dialog result is not checked. On Cancel the text box gets whatever SelectedPath
        ' still holds.
        FolderBrowser.ShowDialog()
        _targetFolderTextBox.Text = FolderBrowser.SelectedPath

    End Sub

    Private Sub ToggleOptions(ByVal sender As Object, ByVal e As EventArgs) Handles _sameFolderCheckBox.CheckedChanged

        ' _sameFolderCheckBox and _targetFolderCheckBox are kept opposite by this handler and
        ' ToggleAutoCheck. Checked raises its change event only when the value differs, so the mutual
        ' updates stop after one round.
        If _sameFolderCheckBox.Checked Then

            _targetFolderCheckBox.Checked = False
            _targetFolderTextBox.Enabled = False
            _targetFolderButton.Enabled = False

            ' The dated subfolder is created under the output folder, and RunExport only uses
            ' _baseFolder when _targetFolderCheckBox is on. The dated option is therefore cleared
            ' and locked while files go beside their originals.
            _datedFolderCheckBox.Checked = False
            _datedFolderCheckBox.Enabled = False

        Else

            _targetFolderCheckBox.Checked = True
            _targetFolderTextBox.Enabled = True
            _targetFolderButton.Enabled = True

            ' Turning the same-folder option off always checks the dated option, rather than
            ' restoring its earlier state.
            _datedFolderCheckBox.Checked = True
            _datedFolderCheckBox.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Sets _sameFolderCheckBox to the opposite value. Its CheckedChanged then runs ToggleOptions,
    ''' which enables or disables the folder controls.
    ''' </summary>
    Private Sub ToggleAutoCheck(ByVal sender As Object, ByVal e As EventArgs) Handles _targetFolderCheckBox.CheckedChanged

        If _targetFolderCheckBox.Checked Then

            _sameFolderCheckBox.Checked = False

        Else

            _sameFolderCheckBox.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Clears every row's status cell, so statuses from an earlier run don't mix with the new ones.
    ''' </summary>
    Public Sub ResetSubItemText()

        For Each item As ListViewItem In lstFiles.Items
            If item.SubItems(2).Text <> StringTable.Text35() Then
                'Reset the status field
                item.SubItems(2).Text = StringTable.Text35()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs ProcessFiles on the SaveWorker thread. That is why RunExport writes status through
    ''' SetTextSafe.
    ''' </summary>
    Private Sub WorkerDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SaveWorker.DoWork
        ProcessFiles()
    End Sub

    ''' <summary>
    ''' Checks the list and output folder, clears old statuses and sets _baseFolder. It then swaps
    ''' the panels and blocks in StartConversion until the run ends, before restoring the controls.
    ''' </summary>
    Private Sub StartExport(ByVal sender As Object, ByVal e As EventArgs) Handles _processButton.Click

        If lstFiles.Items.Count = 0 Then
            MsgBox(StringTable.Text154())
            Exit Sub
        End If

        ' The output folder is required even when _targetFolderCheckBox is off and files go beside
        ' their originals.
        If _targetFolderTextBox.Text = StringTable.Text35() Then
            MsgBox(StringTable.Text155())
            Exit Sub
        End If

        ResetSubItemText()

        If _datedFolderCheckBox.Checked Then

            ' Assigning Now converts the date and time to text. Text156 is then replaced by
            ' Text157 and Text158 is removed, giving a subfolder name. Two runs that produce the
            ' same text share one folder.
            _datedFolderName = DateAndTime.Now
            _datedFolderName = Replace(_datedFolderName, StringTable.Text156(), StringTable.Text157())
            _datedFolderName = Replace(_datedFolderName, StringTable.Text158(), StringTable.Text35())

            ' CreateDirectory also creates missing parent folders and does nothing if the folder
            ' already exists. _baseFolder gets the same path for RunExport.
            Directory.CreateDirectory(_targetFolderTextBox.Text & StringTable.Text134() & _datedFolderName)
            _baseFolder = _targetFolderTextBox.Text & StringTable.Text134() & _datedFolderName

        Else

            _baseFolder = _targetFolderTextBox.Text

        End If

        _processPanel.Visible = False
        _processingPanel.Visible = True
        _processingPanel.BringToFront()

        _processStatusLabel.Text = StringTable.Text103()
        _processButton.Enabled = False

        ' Lets the panel change paint before StartConversion starts its loop.
        Application.DoEvents()

        StartConversion()

        ' Runs only after StartConversion returns, which happens once SaveWorker is no longer
        ' busy.
        _isBusy = False
        _deleteMenuItem.Enabled = True
        _processButton.Enabled = True
        _processingPanel.Visible = False
        _progressStatusLabel.Text = StringTable.Text35()


    End Sub

    Private Sub ShowPanelFixed(ByVal sender As Object, ByVal e As EventArgs)

        ' Uses fixed pixel coordinates, unlike the other panel handlers, which place it at 20% of
        ' the form size.
        _processPanel.Left = 208
        _processPanel.Top = 232
        _processPanel.BringToFront()
        _processPanel.Visible = True
        _processButton.Focus()

    End Sub

    Private Sub OnListKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstFiles.KeyDown

        ' Keys are ignored during a run, so rows can't be removed while ProcessFiles walks
        ' lstFiles.Items.
        If _isBusy Then Exit Sub

        Dim Key = e.KeyCode.ToString

        ' The key is matched by its enum name against Text101.
        If Key = StringTable.Text101() Then
            For Each lvi As ListViewItem In lstFiles.SelectedItems
                lstFiles.Items.Remove(lvi)
            Next
        End If

        ' The count label is rewritten on every key press, whether or not rows were removed.
        lblFiles.Text = StringTable.Text71() & lstFiles.Items.Count

    End Sub

    Private Sub OnCancelClick(ByVal sender As Object, ByVal e As EventArgs) Handles _stopButton.Click

        ' Only sets the flag. ProcessFiles checks it before each file, so the file under way still
        ' finishes.
        _cancelRequested = True

    End Sub

    Private Sub ExitApplication(sender As Object, e As EventArgs) Handles ConfirmButton.Click

        Try

            ' Kill ends the process at once. FormClosing does not run, so ConfirmClose's prompt is
            ' skipped.
            System.Diagnostics.Process.GetCurrentProcess.Kill()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HidePanel(ByVal sender As Object, ByVal e As EventArgs) Handles _exitCancelButton.Click, _exitCloseLabel.Click

        ' Shared by the cancel button and the close label of the exit panel.
        _exitPanel.Visible = False

    End Sub




    ''' <summary>
    ''' _loadOnlyCheckBox, _wordFilesCheckBox and _allFilesCheckBox act as one exclusive choice, and
    ''' only _loadOnlyCheckBox enables _loadOnlyComboBox. Unchecking a box changes nothing.
    ''' </summary>
    Private Sub ToggleOptionOne(ByVal sender As Object, ByVal e As EventArgs) Handles _loadOnlyCheckBox.CheckedChanged

        If Me._loadOnlyCheckBox.Checked Then

            Me._allFilesCheckBox.Checked = False
            Me._wordFilesCheckBox.Checked = False
            Me._loadOnlyComboBox.Enabled = True

        End If

    End Sub

    Private Sub ToggleOptionTwo(ByVal sender As Object, ByVal e As EventArgs) Handles _wordFilesCheckBox.CheckedChanged

        If Me._wordFilesCheckBox.Checked Then

            Me._allFilesCheckBox.Checked = False
            Me._loadOnlyComboBox.Enabled = False
            ' Clearing _loadOnlyCheckBox raises its CheckedChanged, but ToggleOptionOne acts only
            ' when the box is checked, so nothing else changes.
            Me._loadOnlyCheckBox.Checked = False

        End If

    End Sub

    Private Sub ToggleOptionThree(ByVal sender As Object, ByVal e As EventArgs) Handles _allFilesCheckBox.CheckedChanged

        If Me._allFilesCheckBox.Checked Then

            Me._wordFilesCheckBox.Checked = False
            Me._loadOnlyComboBox.Enabled = False
            Me._loadOnlyCheckBox.Checked = False

        End If

    End Sub

    Private Sub ResetAfterClose(ByVal sender As Object, ByVal e As EventArgs) Handles _cancelSearchButton.Click

        _searchDirPanel.Visible = False

        ' Closing the folder panel also empties the whole file list, not just the pending folder
        ' choice.
        ClearFiles()

    End Sub

    Private Sub HandleNoOp(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OpenHelpLink(ByVal sender As Object, ByVal e As EventArgs) Handles _helpLinkMenuItem.Click

        Process.Start(AppSettings.HelpUrl)

    End Sub

    Private Sub ShowAboutDialog(ByVal sender As Object, ByVal e As EventArgs) Handles _aboutMenuItem.Click

        AppForms.Dialogs.AboutForm().ShowDialog()

    End Sub

    Private Sub ShowCenteredPanel(ByVal sender As Object, ByVal e As EventArgs) Handles btnFolderOption.Click


        ' Places the panel at 20% of the form's width and height. For an 800 by 600 form that
        ' gives Left 160 and Top 120. The Double result is converted to the Integer property.
        _processPanel.Left = Me.Width * 20 / 100
        _processPanel.Top = Me.Height * 20 / 100

        _processPanel.BringToFront()
        _processPanel.Visible = True
        _processButton.Focus()

    End Sub

    Private Sub PositionPanel(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize

        ' Repeats the 20% offsets on every resize, so the panel moves with the form's size.
        _processPanel.Left = Me.Width * 20 / 100
        _processPanel.Top = Me.Height * 20 / 100

    End Sub

    Private Sub PositionPanelOnLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' Sets the same starting position when the form loads, before any resize.
        _processPanel.Left = Me.Width * 20 / 100
        _processPanel.Top = Me.Height * 20 / 100

    End Sub

    Private Sub HidePanelOnClick(ByVal sender As Object, ByVal e As EventArgs) Handles _cancelButton.Click

        _processPanel.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the same panel as ShowCenteredPanel, reached from the menu.
    ''' </summary>
    Private Sub ShowCenteredPanelAlt(ByVal sender As Object, ByVal e As EventArgs) Handles _convertMenuItem.Click

        _processPanel.Left = Me.Width * 20 / 100
        _processPanel.Top = Me.Height * 20 / 100

        _processPanel.BringToFront()
        _processPanel.Visible = True
        _processButton.Focus()

    End Sub

    Private Sub ResetForm(ByVal sender As Object, ByVal e As EventArgs)

        ' Keeps the rows and clears only their statuses and the labels.
        ResetSubItemText()
        _progressStatusLabel.Text = StringTable.Text35()
        lblStatus.Text = StringTable.Text72()
    End Sub

    Private Sub ResetFormAndClear(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClearFileList.Click

        ' Unlike ResetForm, this removes every row instead of only clearing their statuses.
        ClearFiles()
        _progressStatusLabel.Text = StringTable.Text35()
        lblStatus.Text = StringTable.Text72()

    End Sub

    Private Sub CloseForm(ByVal sender As Object, ByVal e As EventArgs)

        Close()

    End Sub

    Private Sub ConfirmClose(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Dim result As DialogResult
        ' Cancel keeps the form open, and OK lets closing go on.
        result = MessageBox.Show(StringTable.Text159(), StringTable.Text160(), MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        If result = Windows.Forms.DialogResult.Cancel Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OpenTargetFolder(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpenFolder.Click

        Try
            ' Process.Start with a folder path opens it in the shell. Any error, such as a missing
            ' folder, is ignored.
            Process.Start(_targetFolderTextBox.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ShowContextMenu(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lstFiles.MouseUp
        If e.Button = MouseButtons.Right Then
            ' The menu opens only when the right-click falls inside the focused row's bounds, so
            ' clicks on empty space show nothing.
            If Me.lstFiles.FocusedItem IsNot Nothing AndAlso Me.lstFiles.FocusedItem.Bounds.Contains(e.Location) Then
                _filesContextMenu.Show(Cursor.Position)
            End If
        End If
    End Sub

    Private Sub RemoveSelectedItems(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRemoveSelected.Click, _deleteMenuItem.Click
        For Each ItemX As ListViewItem In Me.lstFiles.SelectedItems
            ItemX.Remove()
        Next
        ' The label shows Text71 followed by the row count left.
        lblFiles.Text = StringTable.Text71() & lstFiles.Items.Count
    End Sub

    Private Sub WaitForResponse()
        ' _lastSavedPath still equals Text35, the value StartFetchThread stores before its
        ' request, until the background thread saves the reply. The loop keeps handling messages
        ' until then.
        If _lastSavedPath.Equals(StringTable.Text35()) Then
            Label1.Text = StringTable.Text161()
            panelOtp.BringToFront()
            panelOtp.Show()
            Do While _lastSavedPath = StringTable.Text35()
                System.Windows.Forms.Application.DoEvents()
            Loop
        End If

        panelOtp.Hide()
        ' Runs whether or not the wait was needed, so RegisterForm opens right away once a reply
        ' exists.
        Navigator.Open(AppForms.Dialogs.RegisterForm())

    End Sub

    Private Sub WaitForResponseClick(ByVal sender As Object, ByVal e As EventArgs) Handles _activateMenuItem.Click

        WaitForResponse()
    End Sub

    ''' <summary>
    ''' Fills a RequestData with the URL and four AppSettings values and sends it with Text162.
    ''' StartFetchThread parses the returned string as JSON.
    ''' </summary>
    Private Function RequestResponse(ByVal Url As String) As String
        Dim interop As New ApiClient.RequestData()

        interop.Url = Url


        interop.MachineId = AppSettings.MachineId
        interop.ProductCode = AppSettings.ProductCode
        interop.AppVersion = AppSettings.AppVersion
        interop.LicenseKey = AppSettings.LicenseKey


        Return ApiClient.Send(StringTable.Text162(), interop)
    End Function
    Private Sub StartFetchThread(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' ShowDialog blocks until _progressForm closes, so the request thread starts only after
        ' that.
        Me._progressForm = New ProgressForm
        Me._progressForm.ShowDialog()
        ' Reset before the thread starts, so WaitForResponse can tell when the reply has arrived.
        _lastSavedPath = StringTable.Text35()
        Dim go As New ThreadStart(Sub()

                                      _lastSavedPath = RequestResponse(AppSettings.ServiceUrl)

                                      ' Replies containing Text339 are parsed. If the Message
                                      ' contains Text340, it is split on "|" into status, expiry
                                      ' and build number. For a Message A|B|7 with CurrentBuild 5,
                                      ' StatusText is A and ExpiryText is B, and since 7 > 5
                                      ' Text341 is shown.
                                      If _lastSavedPath.Contains(StringTable.Text339()) Then

                                          Try

                                              Dim Obj = New ApiClient.ResponseData()
                                              Obj = JsonConvert.DeserializeObject(Of ApiClient.ResponseData)(_lastSavedPath)

                                              If Obj.Message.Contains(StringTable.Text340()) Then
                                                  AppSettings.IsRegistered = True
                                                  ' A Message with fewer than two fields throws at
                                                  ' Array(1), and the outer Catch shows the error
                                                  ' text.
                                                  Dim Array() As String = Obj.Message.Split("|")
                                                  AppSettings.StatusText = Array(0)
                                                  AppSettings.ExpiryText = Array(1)

                                                  Try
                                                      ' A third field that is missing or not a 16-bit
                                                      ' integer is dropped by the empty Catch, leaving the
                                                      ' status and expiry already set.
                                                      Dim nr As Int16 = Convert.ToInt16(Array(2))
                                                      If nr > AppSettings.CurrentBuild Then
                                                          MessageBox.Show(StringTable.Text341())
                                                      End If
                                                  Catch

                                                  End Try


                                              Else
                                                  AppSettings.StatusText = Obj.Message
                                                  AppSettings.IsRegistered = False
                                              End If
                                          Catch ex As Exception
                                              MessageBox.Show(ex.ToString)
                                          End Try

                                      Else
                                          ' Other replies are still parsed for their Message. A
                                          ' parse error is ignored here and leaves AppSettings
                                          ' unchanged.
                                          Try

                                              Dim Obj = New ApiClient.ResponseData()
                                              Obj = JsonConvert.DeserializeObject(Of ApiClient.ResponseData)(_lastSavedPath)

                                              AppSettings.StatusText = Obj.Message
                                              AppSettings.IsRegistered = False
                                          Catch

                                          End Try


                                      End If

                                  End Sub)

        Dim td As Thread = New Thread(go)
        ' As a background thread, it doesn't keep the process alive after the form closes.
        td.IsBackground = True
        td.Start()

    End Sub

    ''' <summary>
    ''' Sets a control's text, or a list row's cell, on the UI thread that owns the control.
    ''' </summary>
    Private Sub SetTextSafe(ByVal control As Control, ByVal target As Object, ByVal text As String)
        ' control decides the thread check, while target receives the text. That lets a ListView
        ' sub-item be updated by passing its ListView as control. Invoke waits for the UI thread,
        ' which keeps handling messages in StartConversion's loop.
        If control.InvokeRequired Then
            control.Invoke(New MethodInvoker(Sub() target.Text = text))
        Else
            target.Text = text
        End If
    End Sub

    Private Sub ClearFiles()
        lstFiles.Items.Clear()
        lblFiles.Text = StringTable.Text71()
    End Sub

    Private Sub StartConversion()
        ' Sets _isBusy so OnListKeyDown ignores keys during the run. StartExport clears it
        ' afterwards.
        _isBusy = True
        _deleteMenuItem.Enabled = False
        _cancelRequested = False
        ' Copied before the worker starts, so RunExport reads a field instead of the control from
        ' the worker thread.
        _saveAsDocx = optDocx.Checked
        SaveWorker.RunWorkerAsync()
        ' Waits here until the worker ends, handling messages meanwhile so the UI stays responsive
        ' and SetTextSafe's Invoke calls can run.
        Do While SaveWorker.IsBusy
            Application.DoEvents()
        Loop
    End Sub

    Private Sub ProcessFiles()
        For Each item As ListViewItem In lstFiles.Items
            If _cancelRequested Then Exit For
            _currentItem = item
            ' SubItems(1) holds the full path that AddRows stored, and _currentItem lets RunExport
            ' write to this row's status cell.
            _documentPath = item.SubItems(1).Text
            RunExport()
        Next
    End Sub

    Private Sub AddFiles(ByVal sender As Object, ByVal e As EventArgs) Handles _addFilesButton.Click, _addFilesMenuItem.Click
        ' Adds every file selected in the dialog. Nothing happens on Cancel.
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then AddRows(OpenFileDialog.FileNames)
    End Sub

    ''' <summary>
    ''' Only shows _searchDirPanel with the chosen path. Files are added later, when
    ''' _loadFilesButton runs AddFolderFiles.
    ''' </summary>
    Private Sub ChooseFolder(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAddFolder.Click, _addFolderMenuItem.Click, _changeFolderButton.Click
        FolderBrowser.Description = StringTable.Text333()
        If FolderBrowser.ShowDialog() = DialogResult.OK Then
            _selectedDirLabel.Text = FolderBrowser.SelectedPath
            _searchDirPanel.BringToFront()
            _searchDirPanel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the chosen folder's files, or its whole tree's with _allDirectoriesRadio, that the checked
    ''' filter lets through: all files, every type that _loadOnlyComboBox lists, or only the type
    ''' chosen there.
    ''' </summary>
    Private Sub AddFolderFiles(ByVal sender As Object, ByVal e As EventArgs) Handles _loadFilesButton.Click
        ' Extensions are lowercased before comparing, so a file ending in .DOC matches a combo
        ' entry .doc. Combo entries written in capitals never match.
        Dim scope = If(_allDirectoriesRadio.Checked, SearchOption.AllDirectories, SearchOption.TopDirectoryOnly)
        AddRows(Directory.GetFiles(_selectedDirLabel.Text, StringTable.Text343(), scope).Where(
                Function(file) _allFilesCheckBox.Checked OrElse
                    (_wordFilesCheckBox.Checked AndAlso _loadOnlyComboBox.Items.Contains(Path.GetExtension(file).ToLower())) OrElse
                    (_loadOnlyCheckBox.Checked AndAlso Path.GetExtension(file).ToLower() = _loadOnlyComboBox.Text)))
        ' The panel hides only after the files are added. If GetFiles throws, for instance on an
        ' unreadable subfolder, it stays open.
        _searchDirPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Each file becomes a row: its name, its full path in the hidden column and an empty status.
    ''' </summary>
    Private Sub AddRows(ByVal files As IEnumerable(Of String))
        For Each file In files
            ' Column 1 holds the full path that ProcessFiles reads, and column 2 is the status
            ' cell that RunExport writes.
            lstFiles.Items.Add(New ListViewItem(New String() {Path.GetFileName(file), file, StringTable.Text35()}))
        Next
        ' Refreshed after the whole batch, with the new total.
        lblFiles.Text = StringTable.Text71() & lstFiles.Items.Count
    End Sub

    Private Sub ShowExitPanel(ByVal sender As Object, ByVal e As EventArgs) Handles _exitMenuItem.Click
        _exitPanel.BringToFront()
        ' The exit panel's ConfirmButton ends the process, and its cancel controls hide the panel
        ' again.
        _exitPanel.Visible = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' _components is disposed only on an explicit Dispose, not when called from finalization.
        If disposing AndAlso _components IsNot Nothing Then _components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
