' Provides the shared flags and helper routines behind the main folder tree, the report search
' form and spell checking. SpellCheck copies a TextBox's text through the clipboard into a hidden,
' late-bound Word document, which Option Strict Off allows. It runs Word's spelling dialog, copies
' the result back and records the outcome in SPELLWORKING. Find_Report scans the Reports table for
' the next match after the current report ID, then uses FindInTreeView and the main list view to
' show it; it only records a match while FirstPass is True at entry. PopulateFolders rebuilds the
' folder tree from the Folders table and sets iParent, DBHasRows and bHasRoot for other code to
' read.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Module Procedures

    ''' <summary>
    ''' Set by PopulateFolders: True when the root query returned a row, False when it did not. It
    ''' is left unchanged when no database path is configured.
    ''' </summary>
    Public DBHasRows As Boolean = False
    Public DBType As String = Nothing
    ''' <summary>
    ''' SpellCheck sets this True after a finished check or when there was no text to check, and
    ''' False when Word could not be started or any error occurred.
    ''' </summary>
    Public SPELLWORKING As Boolean = False
    ''' <summary>
    ''' FolderID of the tree's root row, as chosen by PopulateFolders; the first level of children
    ''' is queried with this value as their parent.
    ''' </summary>
    Public iParent As Integer = 0
    ''' <summary>
    ''' Tells PopulateFolders whether a root node exists to select once the tree is built.
    ''' </summary>
    Public bHasRoot As Boolean = False

#Region "Spelling"

    '- Method for calling object via the InvokeMember method
    '- Method to invoke on object: Spell
    '- This implementation uses an earlier method of spell checking which 
    '- allows for late binding which prevents object library version conflicts.
    Public Sub SpellCheck(ByVal YourTextbox As TextBox)

        ' A COMException, raised for example when Word cannot be created, and any other exception
        ' both end here with SPELLWORKING set False and a message shown.
        Try

            Dim WordApplication As Object = Nothing
            Dim WordDocuments As Object = Nothing
            Dim WordDocument As Object = Nothing
            Dim data As IDataObject = Nothing

            ' Whitespace-only text counts as empty, so Word is never started and the check is
            ' reported as successful.
            If Len(Trim(YourTextbox.Text)) = 0 Then
                SPELLWORKING = True
                Exit Sub
            End If

            'Create an instance of the Microsoft Word application program object
            WordApplication = CreateObject("Word.Application")
            ' This covers a Nothing result; a creation failure raised as an exception goes to the
            ' COMException handler instead.
            If IsNothing(WordApplication) Then
                MsgBox("MS Word must be installed to perform spelling checks", , "Spell check is not available")
                SPELLWORKING = False
                Exit Sub
            End If

            'Bring in the Documents collection into the object
            WordDocuments = WordApplication.GetType.InvokeMember("Documents", System.Reflection.BindingFlags.GetProperty, Nothing, WordApplication, Nothing)

            'Add the document into the object: returns the document object added
            WordDocument = WordDocuments.GetType.InvokeMember("Add", System.Reflection.BindingFlags.InvokeMethod, Nothing, WordDocuments, Nothing)

            ' Keeps Word's window hidden and moved off-screen, so only its spelling dialog is
            ' seen.
            WordApplication.Visible = False
            WordApplication.WindowState = 0
            WordApplication.Top = -3000

            'Transfer the text into the application
            Clipboard.SetDataObject(YourTextbox.Text)

            ' The text goes into Word and comes back out through the clipboard, so whatever the
            ' user had on the clipboard is replaced.
            WordDocument.Content.Paste()
            WordDocument.Activate()
            ' After the user finishes the spelling dialog, the whole document content, corrections
            ' included, is copied back to the clipboard.
            WordDocument.CheckSpelling()
            WordDocument.Content.Copy()
            data = Clipboard.GetDataObject

            ' Only plain text is taken back; if the clipboard holds no text format, the TextBox
            ' keeps its old text.
            If data.GetDataPresent(DataFormats.Text) Then
                YourTextbox.Text = CStr(data.GetData(DataFormats.Text))
            End If

            ' Marking the scratch document as saved lets Close discard it without a save prompt.
            WordDocument.Saved = True
            WordDocument.Close()
            WordDocument = Nothing

            'Close Word and clean up gathered resources
            WordApplication.Quit()

            SPELLWORKING = True

        Catch e As System.Runtime.InteropServices.COMException
            ' Shown when Word cannot be reached through COM.
            MsgBox("MS Word must be installed to perform spelling checks", , "Spell check is not available")
            SPELLWORKING = False
        Catch ex As Exception
            ' Any other failure, such as a clipboard or automation error, is reported with the
            ' exception text as the title.
            SPELLWORKING = False
            MsgBox("Error, Make sure you have MS word installed.", , ex.Message)
        End Try

    End Sub

#End Region

#Region "Find And Replace"

    ''' <summary>
    ''' Searches Reports for the lowest ReportID above the one in tbSRptId whose Name contains the
    ''' criteria and/or whose SSN equals it, depending on the checked boxes. The first hit's ID and
    ''' Parent are written back to the search form and the button becomes Find Next. Pressing it
    ''' again therefore continues after that ID. Example: starting at 0, if reports 5 and 9 match,
    ''' the first search stops at 5 and the next at 9.
    ''' </summary>
    Public Sub Find_Report()

        Dim sFirstFolderName As String = Nothing
        Dim objConnection As OleDbConnection
        Dim objCmd As New OleDbCommand
        Dim objRdr As OleDbDataReader
        Dim sConnection As String = Nothing
        Dim sSelect As String = Nothing
        Dim lIdx As Integer

        sConnection = "Provider=" & My.Settings.DBProvider & ";" & _
        "Data Source=" & My.Settings.DBPath

        ' The ID text must convert with CInt; text that cannot, such as an empty box, throws here
        ' before any connection is opened.
        sSelect = "Select * from Reports Where ReportID > " & CInt(NF_Search.tbSRptId.Text) & " order by ReportID"
        objConnection = New OleDbConnection(sConnection)
        objConnection.Open()
        objCmd.Connection = objConnection
        objCmd.CommandText = sSelect
        ' The reader is opened before the Try, so the Finally below only covers the work after
        ' this point.
        objRdr = objCmd.ExecuteReader
        Try

        ' Every remaining row is still read after a hit, but clearing FirstPass stops later rows
        ' from overwriting it. Because rows come in ReportID order, the lowest matching ID wins.
        If objRdr.HasRows Then
            Do While objRdr.Read()
                If NF_Search.cbSName.Checked Then
                    If Not IsDBNull(objRdr("Name")) Then
                        ' Both the name and the criteria are upper-cased, so the match ignores case.
                        If InStr(UCase(CType(objRdr("Name"), String)), UCase(Trim(NF_Search.tbSCriteria.Text))) > 0 Then
                            ' FirstPass must already be True when this runs or no match is ever
                            ' recorded.
                            If FirstPass = True Then
                                NF_Search.tbSRptId.Text = objRdr("ReportID")
                                NF_Search.tbSFolderId.Text = objRdr("Parent")
                                NF_Search.cmdSFind.Text = "Find Next"
                                FirstPass = False
                            End If
                        End If
                    End If
                End If
                ' The SSN check is an exact comparison with the untrimmed criteria, unlike the
                ' case-insensitive substring match on Name.
                If NF_Search.cbSSSN.Checked Then
                    If Not IsDBNull(objRdr("SSN")) Then
                        If Len(Trim(objRdr("SSN"))) > 0 Then
                            If objRdr("SSN") = NF_Search.tbSCriteria.Text Then
                                If FirstPass Then
                                    NF_Search.tbSRptId.Text = objRdr("ReportID")
                                    NF_Search.tbSFolderId.Text = objRdr("Parent")
                                    NF_Search.cmdSFind.Text = "Find Next"
                                    FirstPass = False
                                End If
                            End If
                        End If
                    End If
                End If
            Loop
        End If

        ' The first reader is closed before the folder query so the same command and connection
        ' can open a new one.
        objRdr.Close()

        ' A FirstPass that is still True means no row matched, so the ID box is cleared and the
        ' button goes back to Find.
        If FirstPass Then
            MsgBox("" & UCase(NF_Search.tbSCriteria.Text) & " Not Found")
            NF_Search.tbSRptId.Text = ""
            NF_Search.cmdSFind.Text = "Find"
        Else
            ' Mid takes characters 3 to 7 of the Parent text as the folder ID. For example,
            ' "AB00042" gives "00042", which CInt turns into 42.
            sSelect = "Select FolderName from Folders Where FolderID = " & CInt(Mid(NF_Search.tbSFolderId.Text, 3, 5))
            objCmd.Connection = objConnection
            objCmd.CommandText = sSelect
            objRdr = objCmd.ExecuteReader

            If objRdr.HasRows Then
                Do While objRdr.Read()
                    ' If several folders share the ID, the name from the last row read is kept.
                    sFirstFolderName = objRdr("FolderName")
                Loop
            End If

            ' Selects the tree node whose text matches the folder name, ignoring case.
            FindInTreeView(NF_Main.tvFolders.Nodes, sFirstFolderName)

            ' A list item is matched when its sixth column (SubItems(5)) holds the found ReportID
            ' as text. It is then selected, focused and scrolled into view.
            For Each itm As ListViewItem In NF_Main.ListView1.Items
                If NF_Search.tbSRptId.Text = itm.SubItems(5).Text Then
                    lIdx = itm.Index
                    NF_Main.Focus()
                    NF_Main.ListView1.FullRowSelect = True
                    NF_Main.ListView1.Items(lIdx).Selected = True
                    NF_Main.ListView1.Select()
                    NF_Main.ListView1.Items(lIdx).Focused = True
                    NF_Main.ListView1.Items(lIdx).EnsureVisible()
                End If
            Next
        End If

        Finally
        ' Closes whichever reader is current (the report reader or the folder lookup) and the
        ' connection, even if a step above threw.
        objRdr.Close()
        objConnection.Close()
        objConnection.Dispose()
        objConnection = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Walks the whole node collection depth-first, recursing into each node's children. Every node
    ''' whose text equals strNode, ignoring case, becomes the selected node, so the last match in
    ''' traversal order wins. Every other node has its BackColor reset to the tree's background;
    ''' matching nodes keep theirs.
    ''' </summary>
    Public Sub FindInTreeView(ByVal tncoll As TreeNodeCollection, ByVal strNode As String)

        For Each tnexp As TreeNode In tncoll
            If String.Compare(tnexp.Text, strNode, True) = 0 Then
                tnexp.TreeView.SelectedNode = tnexp
            Else
                tnexp.BackColor = tnexp.TreeView.BackColor
            End If
            FindInTreeView(tnexp.Nodes, strNode)
        Next

    End Sub

#End Region

    ''' <summary>
    ''' Returns True only if a connection built from the configured provider and path opens; any
    ''' exception gives False. With no As clause the result is returned as Object.
    ''' </summary>
    Public Function ValidDBPath()

        Dim sConnection As String = "Provider=" & My.Settings.DBProvider & ";" & _
        "Data Source=" & My.Settings.DBPath
        Dim objConnection As OleDbConnection
        Dim Ok As Boolean

        Try
            objConnection = New OleDbConnection(sConnection)
            objConnection.Open()
            objConnection.Close()
            objConnection.Dispose()
            Ok = True
        Catch
            Ok = False
        End Try

        objConnection = Nothing

        Return Ok

    End Function

    ''' <summary>
    ''' Rebuilds the tree as a root node plus at most six levels of folders below it, one nested
    ''' loop per level; deeper folders are not shown. Each level runs its own query for children of
    ''' the current folder, sorted by name. The index counters (iChild1, iChild2, iChild3, iFolder1,
    ''' iFolder2) hold the position of the current node at each level. A counter is incremented only
    ''' after that node's whole subtree has been added, and reset when its parent moves on.
    ''' </summary>
    Public Sub PopulateFolders(ByVal tvFolders As TreeView)

        Dim objConnection As OleDbConnection
        Dim objCmd As New OleDbCommand
        Dim objRdr As OleDbDataReader
        Dim sConnection As String
        Dim sSelect As String
        Dim iStChildId As Integer
        Dim iChild1 As Integer = 0
        Dim iChild2 As Integer = 0
        Dim iChild3 As Integer = 0
        Dim iFolder1 As Integer = 0
        Dim iFolder2 As Integer = 0
        Dim iFolder3 As Integer = 0

        ' With no database path the tree is simply emptied.
        If Len(My.Settings.DBPath) > 0 Then

            'Build connection string
            sConnection = "Provider=" & My.Settings.DBProvider & ";" & _
            "Data Source=" & My.Settings.DBPath

            'Build select sql 
            sSelect = "Select * from Folders where parent is not null order by parent"

            'Open connection
            objConnection = New OleDbConnection(sConnection)
            ' Root query: the first row of the Folders rows that have a parent, in parent order,
            ' becomes the root.
            objConnection.Open()

            'Populate treeview
            objCmd.Connection = objConnection
            objCmd.CommandText = sSelect
            objRdr = objCmd.ExecuteReader
            Try

            tvFolders.BeginUpdate()
            tvFolders.Nodes.Clear()

            ' Only one row is read; HasRows then tells whether that read found anything.
            objRdr.Read()

            If objRdr.HasRows Then
                Dim stRoot As New TreeNode
                stRoot.Text = CStr(objRdr("foldername"))
                stRoot.Tag = objRdr("folderid")
                ' The root's ID is kept module-wide and also shown in the main form's folder
                ' boxes.
                iParent = CInt(objRdr("folderid"))
                tvFolders.Nodes.Add(stRoot)
                NF_Main.tbFolderSelection.Text = CStr(iParent)
                NF_Main.tbFolderFullPath.Text = stRoot.Text
                NF_Main.tbFolder.Text = stRoot.Text
                DBHasRows = True
                bHasRoot = True
            Else
                DBHasRows = False
                bHasRoot = False
            End If

            ' The root connection is released here and set to Nothing, so the outer Finally's
            ' IsNot Nothing check skips disposing it again.
            objRdr.Close()
            objConnection.Close()
            objConnection.Dispose()
            objConnection = Nothing

            '******************************************************************************************

            Dim objCmd2 As New OleDbCommand
            Dim objRdr2 As OleDbDataReader
            Dim objConnection2 As OleDbConnection

            'Build select sql for child1 
            sSelect = "Select * from Folders where parent = " & CInt(iParent) & " and foldername is not null order by foldername"

            'Open connection for child1
            objConnection2 = New OleDbConnection(sConnection)
            ' Each level uses its own connection because the reader of the level above is still
            ' open on its connection, and an OleDb connection allows only one open reader at a
            ' time.
            objConnection2.Open()

            'Populate treeview with child1
            objCmd2.Connection = objConnection2
            objCmd2.CommandText = sSelect
            objRdr2 = objCmd2.ExecuteReader
            Try

            ' Each child row at this level becomes a direct child of the root. The shared
            ' iStChildId then carries its ID into the next level's query.
            Do While objRdr2.Read()
                Dim stChild As New TreeNode
                stChild.Text = CStr(objRdr2("foldername"))
                stChild.Tag = objRdr2("folderid")
                iStChildId = objRdr2("folderid")
                tvFolders.Nodes(0).Nodes.Add(stChild)

                '******************************************************************************************

                Dim objCmd3 As New OleDbCommand
                Dim objRdr3 As OleDbDataReader
                Dim objConnection3 As OleDbConnection

                'Build select sql for child2
                sSelect = "Select * from Folders where parent = " & CInt(iStChildId) & " and foldername is not null order by foldername"

                'Open connection for child2
                objConnection3 = New OleDbConnection(sConnection)
                objConnection3.Open()

                'Populate treeview with child2
                objCmd3.Connection = objConnection3
                objCmd3.CommandText = sSelect
                objRdr3 = objCmd3.ExecuteReader
                Try

                Do While objRdr3.Read()
                    Dim stChild2 As New TreeNode
                    stChild2.Text = CStr(objRdr3("foldername"))
                    stChild2.Tag = objRdr3("folderid")
                    iStChildId = objRdr3("folderid")
                    ' iChild1 is the index of the level-one node being expanded. For example, with
                    ' root children A and B, A's children go under Nodes(0).Nodes(0); iChild1
                    ' becomes 1 only after A's subtree is finished, so B's children go under
                    ' Nodes(0).Nodes(1).
                    tvFolders.Nodes(0).Nodes(iChild1).Nodes.Add(stChild2)

                    '******************************************************************************************

                    Dim objCmd4 As New OleDbCommand
                    Dim objRdr4 As OleDbDataReader
                    Dim objConnection4 As OleDbConnection

                    'Build select sql for child3
                    sSelect = "Select * from Folders where parent = " & CInt(iStChildId) & " and foldername is not null order by foldername"

                    'Open connection for child3
                    objConnection4 = New OleDbConnection(sConnection)
                    objConnection4.Open()

                    'Populate treeview with child3
                    objCmd4.Connection = objConnection4
                    objCmd4.CommandText = sSelect
                    objRdr4 = objCmd4.ExecuteReader
                    Try

                    Do While objRdr4.Read()
                        Dim stChild3 As New TreeNode
                        stChild3.Text = CStr(objRdr4("foldername"))
                        stChild3.Tag = objRdr4("folderid")
                        iStChildId = objRdr4("folderid")
                        ' iChild2 points to the current level-two node because it advances only
                        ' after that node's own children are loaded.
                        tvFolders.Nodes(0).Nodes(iChild1).Nodes(iChild2).Nodes.Add(stChild3)

                        '******************************************************************************************

                        Dim objCmd5 As New OleDbCommand
                        Dim objRdr5 As OleDbDataReader
                        Dim objConnection5 As OleDbConnection

                        'Build select sql for child4
                        sSelect = "Select * from Folders where parent = " & CInt(iStChildId) & " and foldername is not null order by foldername"

                        'Open connection for child4
                        objConnection5 = New OleDbConnection(sConnection)
                        objConnection5.Open()

                        'Populate treeview with child4
                        objCmd5.Connection = objConnection5
                        objCmd5.CommandText = sSelect
                        objRdr5 = objCmd5.ExecuteReader
                        Try

                        Do While objRdr5.Read()
                            Dim stChild4 As New TreeNode
                            stChild4.Text = CStr(objRdr5("foldername"))
                            stChild4.Tag = objRdr5("folderid")
                            iStChildId = objRdr5("folderid")
                            tvFolders.Nodes(0).Nodes(iChild1).Nodes(iChild2).Nodes(iChild3).Nodes.Add(stChild4)

                            '******************************************************************************************

                            Dim objCmd6 As New OleDbCommand
                            Dim objRdr6 As OleDbDataReader
                            Dim objConnection6 As OleDbConnection

                            'Build select sql for child5
                            sSelect = "Select * from Folders where parent = " & CInt(iStChildId) & " and foldername is not null order by foldername"

                            'Open connection for child5
                            objConnection6 = New OleDbConnection(sConnection)
                            objConnection6.Open()

                            'Populate treeview with child5
                            objCmd6.Connection = objConnection6
                            objCmd6.CommandText = sSelect
                            objRdr6 = objCmd6.ExecuteReader
                            Try

                            Do While objRdr6.Read()
                                Dim stChild5 As New TreeNode
                                stChild5.Text = CStr(objRdr6("foldername"))
                                stChild5.Tag = objRdr6("folderid")
                                iStChildId = objRdr6("folderid")
                                ' The fifth level is indexed by iFolder1, which follows the same
                                ' advance-after-subtree rule as the counters above it.
                                tvFolders.Nodes(0).Nodes(iChild1).Nodes(iChild2).Nodes(iChild3).Nodes(iFolder1).Nodes.Add(stChild5)

                                '******************************************************************************************

                                Dim objCmd7 As New OleDbCommand
                                Dim objRdr7 As OleDbDataReader
                                Dim objConnection7 As OleDbConnection

                                'Build select sql for child6
                                sSelect = "Select * from Folders where parent = " & CInt(iStChildId) & " and foldername is not null order by foldername"

                                'Open connection for child6
                                objConnection7 = New OleDbConnection(sConnection)
                                objConnection7.Open()

                                'Populate treeview with child6
                                objCmd7.Connection = objConnection7
                                objCmd7.CommandText = sSelect
                                objRdr7 = objCmd7.ExecuteReader
                                Try

                                Do While objRdr7.Read()
                                    Dim stChild6 As New TreeNode
                                    stChild6.Text = CStr(objRdr7("foldername"))
                                    stChild6.Tag = objRdr7("folderid")
                                    iStChildId = objRdr7("folderid")
                                    ' The deepest level loaded; these nodes get no children of
                                    ' their own, even when the table has some.
                                    tvFolders.Nodes(0).Nodes(iChild1).Nodes(iChild2).Nodes(iChild3).Nodes(iFolder1).Nodes(iFolder2).Nodes.Add(stChild6)
                                Loop

                                ' Moves to the next level-five sibling's position once this node's
                                ' children are all added.
                                iFolder2 += 1
                                Finally
                                objRdr7.Close()
                                objConnection7.Close()
                                objConnection7.Dispose()
                                End Try
                                iFolder3 = 0

                            Loop

                            '******************************************************************************************

                            iFolder1 += 1
                            Finally
                            objRdr6.Close()
                            objConnection6.Close()
                            objConnection6.Dispose()
                            End Try
                            ' Resets the level-five index so the next level-four node starts
                            ' counting its children from zero.
                            iFolder2 = 0

                        Loop

                        '******************************************************************************************

                        iChild3 += 1
                        Finally
                        objRdr5.Close()
                        objConnection5.Close()
                        objConnection5.Dispose()
                        End Try
                        ' The same reset, one level up: each new level-three node starts at index
                        ' 0.
                        iFolder1 = 0

                    Loop

                    '******************************************************************************************

                    iChild2 += 1
                    Finally
                    objRdr4.Close()
                    objConnection4.Close()
                    objConnection4.Dispose()
                    End Try
                    ' Each new level-two node starts its children at index 0.
                    iChild3 = 0

                Loop

                '******************************************************************************************

                iChild1 += 1
                Finally
                objRdr3.Close()
                objConnection3.Close()
                objConnection3.Dispose()
                End Try
                ' Each new level-one node starts its level-two children at index 0.
                iChild2 = 0

            Loop

            Finally
            objRdr2.Close()
            objConnection2.Close()
            objConnection2.Dispose()
            End Try

            ' Expanding happens inside BeginUpdate so the tree repaints once.
            tvFolders.ExpandAll()
            Finally
            objRdr.Close()
            If objConnection IsNot Nothing Then objConnection.Dispose()
            ' EndUpdate sits in the Finally so the tree resumes painting even if a query fails.
            tvFolders.EndUpdate()
            End Try
            ' The root is selected and scrolled into view only when this call actually created
            ' one.
            If bHasRoot Then
                tvFolders.SelectedNode = tvFolders.Nodes(0)
                tvFolders.Nodes(0).EnsureVisible()
            End If

        Else

            ' Clearing inside BeginUpdate and EndUpdate leaves an empty tree without an extra
            ' repaint.
            tvFolders.BeginUpdate()
            tvFolders.Nodes.Clear()
            tvFolders.EndUpdate()

        End If

    End Sub

End Module
