' Lets the user view and edit a text input file two ways: as a grid of whitespace-separated
' tokens, and as a rich text editor with keyword highlighting. Reading fills tbl_data one line at
' a time. Saving writes the grid rows back to Output.txt in the current directory as tab-joined
' lines, then adds an "end of statement" line that reading skips. Sync writes that same file and
' copies its text into the editor, and the editor can be saved over the input path. Run launches
' the chosen engine executable in a console opened in the executable's own folder.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Fills txtInputPath with the full path of one chosen file; cancelling leaves the path
    ''' unchanged.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Dim browseInputFileDialog As New OpenFileDialog

        With browseInputFileDialog
            .Multiselect = False
            .RestoreDirectory = True
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtInputPath.Text = System.IO.Path.GetFullPath(.FileName)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Handles both Read and Refresh. A line is split first on tabs, then each field on spaces, and
    ''' every non-empty token goes into the next column in order. For example, "A&lt;tab&gt;B
    ''' C&lt;tab&gt;&lt;tab&gt;D" gives A, B, C and D in columns 0 to 3, because the empty field
    ''' between tabs is skipped. A line with no tab goes whole into column 0, even if it contains
    ''' spaces.
    ''' </summary>
    Private Sub btnRead_Click(sender As Object, e As EventArgs) Handles btnRead.Click, btnRefresh.Click
        ' The controls are re-enabled after both catch blocks, so a bad path or a bad line still
        ' leaves the form usable.
        dgvData.Enabled = False
        dgvData.AllowUserToAddRows = False
        btnBrowse.Enabled = False
        btnRead.Enabled = False
        btnSave.Enabled = False

        Dim sr As StreamReader
        Dim line As String = Nothing
        Dim dr As DataRow

        Try
            sr = System.IO.File.OpenText(txtInputPath.Text)

            ' Existing rows are cleared only after the file opens, so a path that fails to open
            ' keeps the previous data.
            tbl_data.Clear()

            Do While (sr.Peek() <> -1)
                Try
                    Dim extractCount As Integer = 1

                    line = sr.ReadLine()

                    ' Skips blank lines and the "end of statement" trailer that SaveToFile writes.
                    If line.StartsWith("end of statement") Or String.IsNullOrEmpty(line) Then
                        Continue Do
                    End If

                    dr = tbl_data.NewRow()

                    Dim count As Integer = 0

                    If (line.Contains(vbTab)) Then
                        Dim records = line.Split(vbTab)
                        extractCount = records.Length()

                        For i As Integer = 0 To extractCount - 1
                            If Not (String.IsNullOrEmpty(records(i))) Then
                                If (records(i).Contains(" ")) Then
                                    Dim splitWithSpace = records(i).Split(" ")

                                    For splitCount As Integer = 0 To splitWithSpace.Length() - 1
                                        If Not (String.IsNullOrEmpty(splitWithSpace(splitCount))) Then
                                            ' The table has 12 columns. The 13th value of a line
                                            ' throws, and the Catch then drops the whole line and shows it.
                                            dr(count) = splitWithSpace(splitCount)
                                            count += 1
                                        End If
                                    Next
                                Else
                                    dr(count) = records(i)
                                    count += 1
                                End If
                            End If
                        Next
                    Else
                        dr(0) = line
                        count += 1
                    End If

                    ' A line made only of tabs and spaces yields no tokens, so no empty row is
                    ' added.
                    If (count > 0) Then
                        tbl_data.Rows.Add(dr)
                    End If

                Catch ex As Exception
                    ' Reports the line and its error, then carries on with the next line.
                    MessageBox.Show(line & vbNewLine & ex.Message)
                End Try
            Loop
            sr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        dgvData.Enabled = True
        ' Turns the grid's empty new-row placeholder back on; SaveToFile and btnSave_Click expect
        ' it to be the last row.
        dgvData.AllowUserToAddRows = True
        btnBrowse.Enabled = True
        btnRead.Enabled = True
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the grid rows to filePath and returns the same lines joined by newlines, without the
    ''' trailer.
    ''' </summary>
    Private Function SaveToFile(ByVal filePath As String) As String
        Dim returnString As String = ""
        Dim sw As StreamWriter
        sw = New StreamWriter(filePath)
        sw.AutoFlush = True
        Dim rows As Integer = dgvData.Rows.Count
        For Each row As DataGridViewRow In dgvData.Rows
            ' The last grid row is the placeholder, so it is not written. With 4 grid rows,
            ' indexes 0 to 2 are written.
            If row.Index < (rows - 1) Then
                Dim line As String = ""
                ' Every grid column must be a DataGridViewTextBoxColumn, or this cast throws.
                For Each col As DataGridViewTextBoxColumn In dgvData.Columns
                    ' A DBNull cell adds neither a value nor a tab, so the values after it shift
                    ' one field left. Only column 0 is written without a leading tab.
                    If Not (IsDBNull(row.Cells(col.Name).Value)) Then
                        If (col.Index = 0) Then
                            line &= row.Cells(col.Name).Value.ToString()
                        Else
                            line &= vbTab & row.Cells(col.Name).Value.ToString()
                        End If
                    End If
                Next
                sw.WriteLine(line)
                returnString += line & vbNewLine
            End If
        Next
        ' The trailer goes only into the file, not into the returned text.
        sw.WriteLine("end of statement")
        sw.Close()
        Return returnString
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dgvData.Enabled = False
        btnBrowse.Enabled = False
        btnRead.Enabled = False
        btnSave.Enabled = False
        ' Count includes the placeholder row, so a count above 1 means at least one real row.
        If (dgvData.Rows.Count() > 1) Then
            Try
                SaveToFile(Directory.GetCurrentDirectory() & "\Output.txt")
                Process.Start(Directory.GetCurrentDirectory() & "\Output.txt")
            Catch ex As Exception
                MessageBox.Show(ex.Message)

            End Try
        Else
            MessageBox.Show("No data to Save !!")
        End If
        dgvData.Enabled = True
        btnBrowse.Enabled = True
        btnRead.Enabled = True
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the input file into the editor, then colors the keywords. Each call colors every
    ''' match, including matches inside longer words, so later calls win on overlaps. For example,
    ''' "MAT" first colors part of "MATDEF" pink, then the "MATDEF" call turns the whole word red.
    ''' </summary>
    Private Sub cmdLoad_Click(sender As Object, e As EventArgs) Handles cmdLoad.Click
        Try
            Dim fContent As String = My.Computer.FileSystem.ReadAllText(txtInputPath.Text)

            rtxtInputEditor.Text = fContent
            rtxtInputEditor.ForeColor = Color.White

            SetKeywordColors("GEOMETRY", Color.Red)
            SetKeywordColors("DSIZE", Color.LightPink)
            SetKeywordColors("COORD", Color.LightPink)
            SetKeywordColors("MAT", Color.LightPink)
            SetKeywordColors("MATDEF", Color.Red)
            SetKeywordColors("PARAMS", Color.Red)
            SetKeywordColors("PLANESTATE", Color.LightPink)
            SetKeywordColors("GEOMRES", Color.LightPink)
            SetKeywordColors("SCALE", Color.LightPink)
            SetKeywordColors("ECHO", Color.LightPink)
            SetKeywordColors("NUMDAMP", Color.LightPink)
            SetKeywordColors("WRITEOUT", Color.LightPink)
            SetKeywordColors("POISONEFFECT", Color.LightPink)
            SetKeywordColors("ELEMENTMEASURE", Color.LightPink)
            SetKeywordColors("SET", Color.Green)
            SetKeywordColors("OFF", Color.DimGray)
            SetKeywordColors("MATASSIGN", Color.Red)
            SetKeywordColors("MAS", Color.LightPink)
            SetKeywordColors("BOUNDARYASSIGN", Color.Red)
            SetKeywordColors("BC", Color.LightPink)
            SetKeywordColors("REBAR", Color.Red)
            SetKeywordColors("STEELFAIL", Color.LightPink)
            SetKeywordColors("STEEL", Color.LightPink)
            SetKeywordColors("LOADDEF", Color.Red)
            SetKeywordColors("NLOADCASES", Color.LightPink)
            SetKeywordColors("LDTYPE", Color.LightPink)
            SetKeywordColors("DSTYPE", Color.LightPink)
            SetKeywordColors("NINC", Color.LightPink)
            SetKeywordColors("NUNLOT", Color.LightPink)
            SetKeywordColors("SELFWGT", Color.LightPink)
            SetKeywordColors("DISPMAX", Color.LightPink)
            SetKeywordColors("DRAWSECT", Color.LightPink)
            SetKeywordColors("LOADASSIGN", Color.Red)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default input file and engine paths are both taken from the current directory.
        txtInputPath.Text = CurDir() & "\input.aem"
        txtAEMEngineLocation.Text = CurDir() & "\AEM-Galdarex.exe"
    End Sub

    ''' <summary>
    ''' Searches case-sensitively from one character past the previous match, so every occurrence is
    ''' found, overlapping ones included.
    ''' </summary>
    Sub SetKeywordColors(ByVal word As String, ByVal color As Color)
        Dim findIndex As Integer
        Dim originalSelectionStart As Integer

        If rtxtInputEditor.Text.Contains(word) Then
            findIndex = -1


            originalSelectionStart = rtxtInputEditor.SelectionStart 'Save the original selection

            Do
                findIndex = rtxtInputEditor.Text.IndexOf(word, findIndex + 1)
                If findIndex = -1 Then Exit Do
                rtxtInputEditor.Select(findIndex, word.Length) 'Select the word to be colored
                rtxtInputEditor.SelectionColor = color 'Color the selection
                ' Returns the caret to where it was. Setting black here makes black the color of
                ' text typed at the caret.
                rtxtInputEditor.Select(originalSelectionStart, 0) 'Don't select anything
                rtxtInputEditor.SelectionColor = Color.Black

            Loop
        End If
    End Sub

    Private Sub cmdSync_Click(sender As Object, e As EventArgs) Handles cmdSync.Click
        ' Overwrites Output.txt with the grid contents and puts the same text, without the
        ' trailer, into the editor.
        rtxtInputEditor.Text = SaveToFile(Directory.GetCurrentDirectory() & "\Output.txt")
    End Sub

    Private Sub btnBrowseEngine_Click(sender As Object, e As EventArgs) Handles btnBrowseEngine.Click
        Dim browseInputFileDialog As New OpenFileDialog

        With browseInputFileDialog
            .Multiselect = False
            .RestoreDirectory = True
            .Title = "Select the AEM engine"
            .Filter = "AEM Engine|*.exe"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtAEMEngineLocation.Text = System.IO.Path.GetFullPath(.FileName)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Nothing runs unless the engine path points to an existing file.
    ''' </summary>
    Private Sub cmdRun_Click(sender As Object, e As EventArgs) Handles cmdRun.Click
        Dim fullpath As String
        Dim dir As String
        Dim filename As String
        Dim p As New Process
        Dim psi As New ProcessStartInfo

        'path of the obj
        fullpath = txtAEMEngineLocation.Text
        dir = Path.GetDirectoryName(fullpath)
        filename = Path.GetFileName(fullpath)

        If My.Computer.FileSystem.FileExists(fullpath) Then
            'set up how it is to be run
            psi.FileName = "cmd.exe"
            ' The engine starts in its own folder, so files it opens by relative path are looked
            ' up there.
            psi.WorkingDirectory = dir
            ' /K keeps the console open after the engine exits. The quotes keep a file name that
            ' contains spaces as one argument.
            psi.Arguments = "/K """ & filename & """"
            p.StartInfo = psi
            p.Start()
            ' Blocks the form until the console window is closed.
            p.WaitForExit()
        Else
            MsgBox("AEM exe file does not exist")
        End If
    End Sub

    Private Sub cmdSaveEditor_Click(sender As Object, e As EventArgs) Handles cmdSaveEditor.Click, cmdSaveEditorBySync.Click
        Try
            ' Overwrites the input file with the editor's plain text, so the coloring is not
            ' saved.
            rtxtInputEditor.SaveFile(txtInputPath.Text, RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
