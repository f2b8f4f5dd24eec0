' The program's string table: every caption, message, key and name that the forms read.
Namespace Global.App.Text

    ''' <summary>
    ''' Every member takes no arguments and returns one string literal, so a call has no side
    ''' effects. The runtime interns string literals, so repeated calls return the same immutable
    ''' instance, and no caller can change the table. The numbers in the names skip values and imply
    ''' no order. Callers bind to each function by name at compile time, so deleting or renaming one
    ''' breaks its callers at build time rather than at run time. Several members return equal text,
    ''' so editing one of a pair changes only that member's callers.
    ''' </summary>
    Public Module StringTable

        ''' <summary>
        ''' The returned text equals the name of the ToolbarPanel field on MainForm, as do many
        ''' members below. The literal and the identifier are separate, so renaming the field does
        ''' not update this string, and any lookup of controls by Name using it would stop matching.
        ''' </summary>
        Public Function Text0() As String
            Return "ToolbarPanel"
        End Function
        ''' <summary>
        ''' Returns a font family name. New Font with a family that is not installed quietly falls
        ''' back to a default family, whereas New FontFamily with an unknown name throws
        ''' ArgumentException. The same holds for Text165, Text195 and Text204.
        ''' </summary>
        Public Function Text5() As String
            Return "Microsoft Sans Serif"
        End Function
        ''' <summary>
        ''' Lower case, and distinct from Text13's Label1. Under Option Compare Binary, the Visual
        ''' Basic default, the = operator is case-sensitive, so Label8 and label8 do not compare
        ''' equal.
        ''' </summary>
        Public Function Text10() As String
            Return "label8"
        End Function
        ''' <summary>
        ''' Matches the MarginPanel field on MainForm. Text163, Text182, Text184 and the other panel
        ''' and label names below pair with fields the same way, letter for letter.
        ''' </summary>
        Public Function Text12() As String
            Return "MarginPanel"
        End Function
        Public Function Text13() As String
            Return "Label1"
        End Function
        Public Function Text17() As String
            Return "TableLayoutPanel1"
        End Function
        Public Function Text19() As String
            Return "Version"
        End Function
        Public Function Text34() As String
            Return "About"
        End Function
        Public Function Text35() As String
            Return ""
        End Function
        Public Function Text52() As String
            Return "panelOtp"
        End Function
        ''' <summary>
        ''' Ends in three ASCII full stops, not one ellipsis character, so any comparison against
        ''' this text needs the same three characters. Text103, Text135 and Text197 end the same
        ''' way.
        ''' </summary>
        Public Function Text54() As String
            Return "Please wait..."
        End Function
        ''' <summary>
        ''' Has the shape name.Property that Windows Forms designer resource keys take. The part
        ''' before the dot equals Text10, so the two need identical case and spelling to keep lining
        ''' up.
        ''' </summary>
        Public Function Text55() As String
            Return "label8.Image"
        End Function
        ''' <summary>
        ''' Keeps a trailing space so that appending a count needs no extra separator: Text71()
        ''' &amp; 12 gives "Files: 12". Trimming the literal would run them together as "Files:12".
        ''' </summary>
        Public Function Text71() As String
            Return "Files: "
        End Function
        Public Function Text72() As String
            Return "Ready"
        End Function
        Public Function Text101() As String
            Return "Delete"
        End Function
        Public Function Text103() As String
            Return "Converting..."
        End Function
        ''' <summary>
        ''' Has the library.class shape of a COM ProgID, the kind of name that CreateObject and
        ''' Type.GetTypeFromProgID accept. CreateObject raises a run-time exception if the ProgID is
        ''' not registered on the machine.
        ''' </summary>
        Public Function Text113() As String
            Return "Word.Application"
        End Function
        ''' <summary>
        ''' Same text as Text128. The two are separate functions, so changing one leaves the other
        ''' and its callers unchanged.
        ''' </summary>
        Public Function Text114() As String
            Return "Visible"
        End Function
        ''' <summary>
        ''' Text114 through Text133 return bare member names with no arguments or punctuation. If
        ''' such a name is used for late binding through CallByName or Type.InvokeMember, its
        ''' spelling is checked only at run time, and a mistake surfaces as an exception rather than
        ''' a compile error.
        ''' </summary>
        Public Function Text115() As String
            Return "Documents"
        End Function
        Public Function Text116() As String
            Return "Open"
        End Function
        Public Function Text117() As String
            Return "FileName"
        End Function
        Public Function Text118() As String
            Return "ConfirmConversions"
        End Function
        Public Function Text119() As String
            Return "ReadOnly"
        End Function
        Public Function Text120() As String
            Return "AddToRecentFiles"
        End Function
        ''' <summary>
        ''' This text is a suffix of Text124. A Contains or EndsWith test for PasswordDocument also
        ''' matches WritePasswordDocument, so only an exact equality test tells the two apart.
        ''' </summary>
        Public Function Text121() As String
            Return "PasswordDocument"
        End Function
        ''' <summary>
        ''' Relates to Text125 the same way Text121 relates to Text124: it is a suffix of it.
        ''' </summary>
        Public Function Text122() As String
            Return "PasswordTemplate"
        End Function
        Public Function Text123() As String
            Return "Revert"
        End Function
        Public Function Text124() As String
            Return "WritePasswordDocument"
        End Function
        Public Function Text125() As String
            Return "WritePasswordTemplate"
        End Function
        Public Function Text126() As String
            Return "Format"
        End Function
        Public Function Text127() As String
            Return "Encoding"
        End Function
        Public Function Text128() As String
            Return "Visible"
        End Function
        Public Function Text129() As String
            Return "OpenNoRepairDialog"
        End Function
        Public Function Text131() As String
            Return "ActiveDocument"
        End Function
        Public Function Text132() As String
            Return "TrackRevisions"
        End Function
        Public Function Text133() As String
            Return "ShowRevisions"
        End Function
        ''' <summary>
        ''' A single backslash. Visual Basic string literals have no escape sequences, so this is
        ''' exactly one character, the Windows directory separator. Joining C:\Out, this and a.docx
        ''' with &amp; gives C:\Out\a.docx; if the folder text already ends in a backslash, the
        ''' result contains two.
        ''' </summary>
        Public Function Text134() As String
            Return "\"
        End Function
        Public Function Text135() As String
            Return "Saving..."
        End Function
        ''' <summary>
        ''' Includes the leading dot, the same form Path.GetExtension returns.
        ''' Path.GetExtension("a.docx") equals this under binary comparison, but "A.DOCX" gives
        ''' ".DOCX", which does not.
        ''' </summary>
        Public Function Text136() As String
            Return ".docx"
        End Function
        ''' <summary>
        ''' This text is a prefix of Text136, so "a.docx" passes a StartsWith test against it, while
        ''' EndsWith tells them apart because ".docx" does not end in ".doc". Text300 returns the
        ''' same text.
        ''' </summary>
        Public Function Text137() As String
            Return ".doc"
        End Function
        ''' <summary>
        ''' Text148 is a prefix of this text, so only an exact comparison separates Save from
        ''' SaveAs. Text148 and Text176 also return equal text.
        ''' </summary>
        Public Function Text138() As String
            Return "SaveAs"
        End Function
        Public Function Text139() As String
            Return "FileFormat"
        End Function
        Public Function Text140() As String
            Return "LockComments"
        End Function
        Public Function Text141() As String
            Return "Password"
        End Function
        Public Function Text142() As String
            Return "WritePassword"
        End Function
        Public Function Text143() As String
            Return "ReadOnlyRecommended"
        End Function
        Public Function Text144() As String
            Return "EmbedTrueTypeFonts"
        End Function
        Public Function Text145() As String
            Return "SaveNativePictureFormat"
        End Function
        Public Function Text146() As String
            Return "SaveFormsData"
        End Function
        Public Function Text147() As String
            Return "SaveAsAOCELetter"
        End Function
        Public Function Text148() As String
            Return "Save"
        End Function
        Public Function Text149() As String
            Return "Done"
        End Function
        Public Function Text150() As String
            Return "Close"
        End Function
        Public Function Text151() As String
            Return "Are you sure?"
        End Function
        Public Function Text152() As String
            Return "Confirm"
        End Function
        Public Function Text153() As String
            Return "Choose the output folder"
        End Function
        Public Function Text154() As String
            Return "The list is empty: add some documents first."
        End Function
        Public Function Text155() As String
            Return "Choose an output folder first."
        End Function
        ''' <summary>
        ''' On Windows, Path.AltDirectorySeparatorChar is this character, so inside a path string it
        ''' is read as a directory separator, not as part of a name.
        ''' </summary>
        Public Function Text156() As String
            Return "/"
        End Function
        Public Function Text157() As String
            Return "-"
        End Function
        ''' <summary>
        ''' On Windows, Path.VolumeSeparatorChar is this character, the one that follows a drive
        ''' letter as in C:.
        ''' </summary>
        Public Function Text158() As String
            Return ":"
        End Function
        ''' <summary>
        ''' Differs from Text206 by one word, quit against exit, so code that compares against one
        ''' does not match the other.
        ''' </summary>
        Public Function Text159() As String
            Return "Do you want to quit?"
        End Function
        Public Function Text160() As String
            Return "Exit"
        End Function
        Public Function Text161() As String
            Return "Contacting the licence service..."
        End Function
        ''' <summary>
        ''' An HTTP method token. Method names are case-sensitive, so only upper case is the
        ''' standard POST method.
        ''' </summary>
        Public Function Text162() As String
            Return "POST"
        End Function
        Public Function Text163() As String
            Return "SidebarPanel"
        End Function
        Public Function Text164() As String
            Return "Select documents"
        End Function
        Public Function Text165() As String
            Return "Segoe UI"
        End Function
        ''' <summary>
        ''' Equals the name of the WithEvents field _replaceContextMenu on MainForm, including the
        ''' leading underscore. Text167 through Text180 mirror the menu item fields the same way.
        ''' </summary>
        Public Function Text166() As String
            Return "_replaceContextMenu"
        End Function
        Public Function Text167() As String
            Return "_replacePmMenuItem"
        End Function
        Public Function Text168() As String
            Return "Copy"
        End Function
        Public Function Text169() As String
            Return "_replaceTcMenuItem"
        End Function
        Public Function Text170() As String
            Return "Paste"
        End Function
        Public Function Text171() As String
            Return "_replaceMlbMenuItem"
        End Function
        Public Function Text172() As String
            Return "Select all"
        End Function
        Public Function Text173() As String
            Return "_findPmMenuItem"
        End Function
        Public Function Text174() As String
            Return "_findTcMenuItem"
        End Function
        Public Function Text175() As String
            Return "_findAdMenuItem"
        End Function
        Public Function Text176() As String
            Return "Save"
        End Function
        Public Function Text177() As String
            Return "_findAlMenuItem"
        End Function
        Public Function Text178() As String
            Return "Open"
        End Function
        Public Function Text179() As String
            Return "_findMlbMenuItem"
        End Function
        Public Function Text180() As String
            Return "_findAcMenuItem"
        End Function
        ''' <summary>
        ''' Text160, Text181 and Text216 all return Exit. They are separate functions, so editing
        ''' one changes only its own callers.
        ''' </summary>
        Public Function Text181() As String
            Return "Exit"
        End Function
        Public Function Text182() As String
            Return "InfoLabel"
        End Function
        Public Function Text183() As String
            Return "_label3Caption"
        End Function
        Public Function Text184() As String
            Return "HeaderPanel"
        End Function
        Public Function Text185() As String
            Return "FooterPanel"
        End Function
        Public Function Text186() As String
            Return "_progressStatusLabel"
        End Function
        Public Function Text187() As String
            Return "_stopButton"
        End Function
        ''' <summary>
        ''' Same text as Text288. Each has its own callers.
        ''' </summary>
        Public Function Text188() As String
            Return "Cancel"
        End Function
        Public Function Text189() As String
            Return "_processingPanel"
        End Function
        Public Function Text190() As String
            Return "HintLabel"
        End Function
        Public Function Text191() As String
            Return "DetailPanel"
        End Function
        Public Function Text192() As String
            Return "ListPanel"
        End Function
        Public Function Text193() As String
            Return "GridPanel"
        End Function
        Public Function Text194() As String
            Return "ScrollPanel"
        End Function
        Public Function Text195() As String
            Return "Tahoma"
        End Function
        Public Function Text196() As String
            Return "_processStatusLabel"
        End Function
        ''' <summary>
        ''' Same text as Text103, with the same three-full-stop ending.
        ''' </summary>
        Public Function Text197() As String
            Return "Converting..."
        End Function
        Public Function Text198() As String
            Return "BodyPanel"
        End Function
        Public Function Text199() As String
            Return "_exitPanel"
        End Function
        Public Function Text200() As String
            Return "FilterPanel"
        End Function
        Public Function Text201() As String
            Return "SearchPanel"
        End Function
        Public Function Text202() As String
            Return "ResultsPanel"
        End Function
        Public Function Text203() As String
            Return "NavigationPanel"
        End Function
        Public Function Text204() As String
            Return "Arial"
        End Function
        Public Function Text205() As String
            Return "NoteLabel"
        End Function
        Public Function Text206() As String
            Return "Do you want to exit?"
        End Function
        Public Function Text207() As String
            Return "ProgressPanel"
        End Function
        Public Function Text208() As String
            Return "_exitCancelButton"
        End Function
        Public Function Text209() As String
            Return "No"
        End Function
        Public Function Text210() As String
            Return "ConfirmButton"
        End Function
        Public Function Text211() As String
            Return "Yes"
        End Function
        Public Function Text212() As String
            Return "ButtonPanel"
        End Function
        ''' <summary>
        ''' Same name.Property shape as Text55. The part before the dot equals Text214 and the
        ''' _exitCloseLabel field name.
        ''' </summary>
        Public Function Text213() As String
            Return "_exitCloseLabel.Image"
        End Function
        Public Function Text214() As String
            Return "_exitCloseLabel"
        End Function
        Public Function Text215() As String
            Return "CountLabel"
        End Function
        Public Function Text216() As String
            Return "Exit"
        End Function
        Public Function Text217() As String
            Return "ListingPanel"
        End Function
        Public Function Text218() As String
            Return "_mainTableLayout"
        End Function
        Public Function Text219() As String
            Return "_mainMenuStrip"
        End Function
        Public Function Text220() As String
            Return "Menu"
        End Function
        Public Function Text221() As String
            Return "_fileMenuItem"
        End Function
        Public Function Text222() As String
            Return "File"
        End Function
        Public Function Text223() As String
            Return "_addFilesMenuItem"
        End Function
        ''' <summary>
        ''' Same text as Text246. Likewise, Text226 matches Text249, and Text267 matches Text292.
        ''' </summary>
        Public Function Text224() As String
            Return "Add files"
        End Function
        Public Function Text225() As String
            Return "_addFolderMenuItem"
        End Function
        Public Function Text226() As String
            Return "Add folder"
        End Function
        Public Function Text227() As String
            Return "_fileSeparator"
        End Function
        Public Function Text228() As String
            Return "_exitMenuItem"
        End Function
        Public Function Text229() As String
            Return "_toolsMenuItem"
        End Function
        Public Function Text230() As String
            Return "Tools"
        End Function
        Public Function Text231() As String
            Return "_convertMenuItem"
        End Function
        Public Function Text232() As String
            Return "Convert..."
        End Function
        Public Function Text233() As String
            Return "_helpMenuItem"
        End Function
        Public Function Text234() As String
            Return "Help"
        End Function
        Public Function Text235() As String
            Return "_helpLinkMenuItem"
        End Function
        Public Function Text236() As String
            Return "_activateMenuItem"
        End Function
        Public Function Text237() As String
            Return "Activate"
        End Function
        Public Function Text238() As String
            Return "_helpSeparator"
        End Function
        Public Function Text239() As String
            Return "_aboutMenuItem"
        End Function
        Public Function Text240() As String
            Return "_secondaryTableLayout"
        End Function
        Public Function Text241() As String
            Return "_filesPanel"
        End Function
        Public Function Text242() As String
            Return "Documents to convert"
        End Function
        Public Function Text243() As String
            Return "_thirdTableLayout"
        End Function
        Public Function Text244() As String
            Return "lblFiles"
        End Function
        Public Function Text245() As String
            Return "_addFilesButton"
        End Function
        Public Function Text246() As String
            Return "Add files"
        End Function
        ''' <summary>
        ''' The part before the dot equals Text248 letter for letter. Text265 pairs with Text266 the
        ''' same way.
        ''' </summary>
        Public Function Text247() As String
            Return "cmdAddFolder.Image"
        End Function
        Public Function Text248() As String
            Return "cmdAddFolder"
        End Function
        Public Function Text249() As String
            Return "Add folder"
        End Function
        Public Function Text250() As String
            Return "cmdRemoveSelected"
        End Function
        Public Function Text251() As String
            Return "Remove"
        End Function
        Public Function Text252() As String
            Return "cmdClearFileList"
        End Function
        Public Function Text253() As String
            Return "Clear"
        End Function
        Public Function Text254() As String
            Return "Panel31"
        End Function
        Public Function Text255() As String
            Return "btnOpenFolder"
        End Function
        Public Function Text256() As String
            Return "Open output folder"
        End Function
        Public Function Text257() As String
            Return "lstFiles"
        End Function
        ''' <summary>
        ''' Same text as Text222.
        ''' </summary>
        Public Function Text258() As String
            Return "File"
        End Function
        Public Function Text259() As String
            Return "Path"
        End Function
        Public Function Text260() As String
            Return "Status"
        End Function
        Public Function Text261() As String
            Return "StatusStrip1"
        End Function
        Public Function Text262() As String
            Return "ToolStripStatusLabel1"
        End Function
        Public Function Text263() As String
            Return "ToolStripStatusLabel2"
        End Function
        Public Function Text264() As String
            Return "lblStatus"
        End Function
        Public Function Text265() As String
            Return "btnFolderOption.Image"
        End Function
        Public Function Text266() As String
            Return "btnFolderOption"
        End Function
        Public Function Text267() As String
            Return "Convert"
        End Function
        Public Function Text268() As String
            Return "Panel5"
        End Function
        Public Function Text269() As String
            Return "optDocx"
        End Function
        ''' <summary>
        ''' Upper case and without a dot, so it never equals Text136 or Path.GetExtension output,
        ''' even ignoring case. Turning one into the other needs both changes: "." &amp;
        ''' "DOCX".ToLowerInvariant() gives ".docx". Text272 relates to Text137 the same way.
        ''' </summary>
        Public Function Text270() As String
            Return "DOCX"
        End Function
        Public Function Text271() As String
            Return "optDoc"
        End Function
        Public Function Text272() As String
            Return "DOC"
        End Function
        Public Function Text273() As String
            Return "_processPanel"
        End Function
        Public Function Text274() As String
            Return "EditorPanel"
        End Function
        Public Function Text275() As String
            Return "InspectorPanel"
        End Function
        Public Function Text276() As String
            Return "LogPanel"
        End Function
        Public Function Text277() As String
            Return "ColumnPanel"
        End Function
        Public Function Text278() As String
            Return "RowPanel"
        End Function
        Public Function Text279() As String
            Return "CellPanel"
        End Function
        Public Function Text280() As String
            Return "VersionLabel"
        End Function
        Public Function Text281() As String
            Return "Output options"
        End Function
        Public Function Text282() As String
            Return "DividerPanel"
        End Function
        ''' <summary>
        ''' Matches the _datedFolderCheckBox field on MainForm, including the underscore and casing.
        ''' </summary>
        Public Function Text283() As String
            Return "_datedFolderCheckBox"
        End Function
        Public Function Text284() As String
            Return "Create a dated subfolder"
        End Function
        Public Function Text285() As String
            Return "_sameFolderCheckBox"
        End Function
        Public Function Text286() As String
            Return "Save beside the originals"
        End Function
        Public Function Text287() As String
            Return "_cancelButton"
        End Function
        Public Function Text288() As String
            Return "Cancel"
        End Function
        Public Function Text289() As String
            Return "_targetFolderButton"
        End Function
        Public Function Text290() As String
            Return "Browse"
        End Function
        Public Function Text291() As String
            Return "_processButton"
        End Function
        Public Function Text292() As String
            Return "Convert"
        End Function
        Public Function Text293() As String
            Return "_targetFolderTextBox"
        End Function
        Public Function Text294() As String
            Return "_targetFolderCheckBox"
        End Function
        Public Function Text295() As String
            Return "Save to this folder:"
        End Function
        Public Function Text296() As String
            Return "_searchDirPanel"
        End Function
        Public Function Text297() As String
            Return "_showSerCheckBox"
        End Function
        Public Function Text298() As String
            Return "Skip hidden files"
        End Function
        Public Function Text299() As String
            Return "_optionsGroupBox"
        End Function
        ''' <summary>
        ''' Same text as Text137. It is a separate function, so the two can diverge.
        ''' </summary>
        Public Function Text300() As String
            Return ".doc"
        End Function
        ''' <summary>
        ''' Text300 through Text303 are extensions in the same dotted lower-case form as Text136.
        ''' Comparing them with Path.GetExtension output under binary comparison therefore misses
        ''' upper-case file names such as "A.RTF".
        ''' </summary>
        Public Function Text301() As String
            Return ".rtf"
        End Function
        Public Function Text302() As String
            Return ".odt"
        End Function
        Public Function Text303() As String
            Return ".txt"
        End Function
        Public Function Text304() As String
            Return "_loadOnlyComboBox"
        End Function
        Public Function Text305() As String
            Return "_loadOnlyCheckBox"
        End Function
        Public Function Text306() As String
            Return "Only:"
        End Function
        Public Function Text307() As String
            Return "_changeFolderButton"
        End Function
        Public Function Text308() As String
            Return "Change folder"
        End Function
        Public Function Text309() As String
            Return "_nativeDirectoryRadio"
        End Function
        Public Function Text310() As String
            Return "This folder only"
        End Function
        Public Function Text311() As String
            Return "_allDirectoriesRadio"
        End Function
        Public Function Text312() As String
            Return "With subfolders"
        End Function
        Public Function Text313() As String
            Return "Panel82Host"
        End Function
        Public Function Text314() As String
            Return "_selectedDirLabel"
        End Function
        Public Function Text315() As String
            Return ""
        End Function
        Public Function Text316() As String
            Return "_label64Caption"
        End Function
        Public Function Text317() As String
            Return "Selected folder:"
        End Function
        Public Function Text318() As String
            Return "_allFilesCheckBox"
        End Function
        Public Function Text319() As String
            Return "All files"
        End Function
        Public Function Text320() As String
            Return "_wordFilesCheckBox"
        End Function
        Public Function Text321() As String
            Return "All document types in the list"
        End Function
        Public Function Text322() As String
            Return "Panel10Host"
        End Function
        Public Function Text323() As String
            Return "Panel14Host"
        End Function
        Public Function Text324() As String
            Return "Panel27Host"
        End Function
        Public Function Text325() As String
            Return "Panel79Host"
        End Function
        Public Function Text326() As String
            Return "Panel80Host"
        End Function
        Public Function Text327() As String
            Return "Panel81Host"
        End Function
        Public Function Text328() As String
            Return "_cancelSearchButton"
        End Function
        Public Function Text329() As String
            Return "_loadFilesButton"
        End Function
        Public Function Text330() As String
            Return "Add"
        End Function
        Public Function Text331() As String
            Return "Panel83Host"
        End Function
        Public Function Text332() As String
            Return "_label63Caption"
        End Function
        Public Function Text333() As String
            Return "Add a folder"
        End Function
        Public Function Text334() As String
            Return "_filesContextMenu"
        End Function
        Public Function Text335() As String
            Return "_deleteMenuItem"
        End Function
        ''' <summary>
        ''' Uses $this in place of a control name, the designer resource convention for a property
        ''' of the form itself, here its Icon. Text337 matches the MainForm class name.
        ''' </summary>
        Public Function Text336() As String
            Return "$this.Icon"
        End Function
        Public Function Text337() As String
            Return "MainForm"
        End Function
        ''' <summary>
        ''' ProgressForm reads this twice, once for its window Text and once for its centred label,
        ''' so one edit changes both the splash's caption and the text it displays.
        ''' </summary>
        Public Function Text338() As String
            Return "Document Converter"
        End Function
        ''' <summary>
        ''' All upper case. Under the default Option Compare Binary, an = comparison matches only
        ''' this exact casing, so "Licensed" would not be equal. Text340 behaves the same.
        ''' </summary>
        Public Function Text339() As String
            Return "LICENSED"
        End Function
        Public Function Text340() As String
            Return "ACTIVE"
        End Function
        Public Function Text341() As String
            Return "A newer version is available."
        End Function
        ''' <summary>
        ''' A media type. Type and subtype names are case-insensitive in HTTP, so Application/JSON
        ''' is treated the same, unlike the method token in Text162.
        ''' </summary>
        Public Function Text342() As String
            Return "application/json"
        End Function
        ''' <summary>
        ''' A lone asterisk. As a search pattern for Directory.GetFiles it matches every file name,
        ''' including names with no extension.
        ''' </summary>
        Public Function Text343() As String
            Return "*"
        End Function

    End Module

End Namespace
