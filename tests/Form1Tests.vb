' Each test works a shown Form1 through its own buttons, in a folder of its own that is the
' current folder, as Form1_Load expects. Paths with backslashes need MONO_IOMAP=all under Mono.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        form = New Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(folder, True)
    End Sub

    Private ReadOnly Property InputFile As String
        Get
            Return Path.Combine(folder, "input.aem")
        End Get
    End Property

    Private Function GridRows() As List(Of String)
        Dim rows As New List(Of String)
        For Each row As DataGridViewRow In form.dgvData.Rows
            If Not row.IsNewRow Then
                rows.Add(String.Join("|", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value.ToString())))
            End If
        Next
        Return rows
    End Function

    Private Function ColourOf(text As String) As Integer
        form.rtxtInputEditor.Select(form.rtxtInputEditor.Text.IndexOf(text), 1)
        Return form.rtxtInputEditor.SelectionColor.ToArgb()
    End Function

    ' Clicks the button and closes each message box that it shows; returns how many it showed.
    Private Function ClickClosingMessages(button As Button) As Integer
        Dim closed As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                       closed.Add(box)
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            button.PerformClick()
        Finally
            timer.Dispose()
        End Try
        Return closed.Count
    End Function

    <Fact>
    Public Sub Start_FillsInputAndEnginePathsFromTheCurrentFolder()
        Assert.Equal(folder & "\input.aem", form.txtInputPath.Text)
        Assert.Equal(folder & "\AEM-Galdarex.exe", form.txtAEMEngineLocation.Text)
    End Sub

    <Fact>
    Public Sub Load_ShowsTheFileAndColoursKeywords()
        File.WriteAllText(InputFile, "GEOMETRY" & vbLf & "MATDEF 1" & vbLf & "plain")
        form.cmdLoad.PerformClick()

        Assert.Equal("GEOMETRY" & vbLf & "MATDEF 1" & vbLf & "plain", form.rtxtInputEditor.Text)
        Assert.Equal(Color.Red.ToArgb(), ColourOf("GEOMETRY"))
        Assert.Equal(Color.Red.ToArgb(), ColourOf("MAT"))
        Assert.Equal(Color.White.ToArgb(), ColourOf("plain"))

        ' A missing file is shown and leaves the editor as it was.
        form.txtInputPath.Text = Path.Combine(folder, "missing.aem")
        Assert.Equal(1, ClickClosingMessages(form.cmdLoad))
        Assert.StartsWith("GEOMETRY", form.rtxtInputEditor.Text)
    End Sub

    <Theory>
    <InlineData("cmdSaveEditor")>
    <InlineData("cmdSaveEditorBySync")>
    Public Sub SaveEditor_WritesTheEditorTextToTheInputFile(button As String)
        form.rtxtInputEditor.Text = "GEOMETRY edited"
        CType(form.Controls(button), Button).PerformClick()
        Assert.Equal("GEOMETRY edited", File.ReadAllText(InputFile).TrimEnd())

        ' A file that can't be written, in a missing folder, is shown.
        form.txtInputPath.Text = Path.Combine(folder, "missing", "input.aem")
        Assert.Equal(1, ClickClosingMessages(CType(form.Controls(button), Button)))
    End Sub

    ' Sync is the one button that runs SaveToFile without opening Output.txt afterwards, which
    ' Mono can't do (btnSave_Click then shows a MessageBox).
    <Fact>
    Public Sub Sync_SavesTheGridToOutputAndPutsItInTheEditor()
        File.WriteAllText(InputFile, "A" & vbTab & "B" & vbTab & "C" & vbLf & "D" & vbLf)
        form.btnRead.PerformClick()
        form.dgvData.Rows(1).Cells(0).Value = "changed"
        form.dgvData.Rows(0).Cells(1).Value = DBNull.Value

        form.cmdSync.PerformClick()

        Assert.Equal("A" & vbTab & "C" & vbLf & "changed" & vbLf, form.rtxtInputEditor.Text.Replace(vbCr, ""))
        Assert.Equal({"A" & vbTab & "C", "changed", "end of statement"}, File.ReadAllLines(Path.Combine(folder, "Output.txt")))
    End Sub

    <Fact>
    Public Sub Read_SplitsLinesByTheRulesAndKeepsGridAndTableInStep()
        File.WriteAllLines(InputFile, {
            "A" & vbTab & "B  C" & vbTab & vbTab & "D",
            "keyword with spaces",
            "",
            " " & vbTab & "  ",
            "end of statement",
            String.Join(vbTab, Enumerable.Range(1, 13)),
            "E" & vbTab & "F"})

        ' The line of 13 values is dropped and shown, on each read.
        Assert.Equal(1, ClickClosingMessages(form.btnRead))
        Assert.Equal(1, ClickClosingMessages(form.btnRead))

        Assert.Equal({"A|B|C|D||||||||", "keyword with spaces|||||||||||", "E|F||||||||||"}, GridRows())
        Assert.Equal(3, form.tbl_data.Rows.Count)

        ' A missing file is shown, and leaves the grid as it was and the buttons enabled.
        form.txtInputPath.Text = Path.Combine(folder, "missing.aem")
        Assert.Equal(1, ClickClosingMessages(form.btnRead))
        Assert.Equal(3, GridRows().Count)
        Assert.True(form.btnRead.Enabled And form.btnSave.Enabled And form.dgvData.Enabled)
    End Sub

    <Fact>
    Public Sub Refresh_ReadsTheChangedFileAgain()
        File.WriteAllText(InputFile, "old")
        form.btnRead.PerformClick()
        File.WriteAllText(InputFile, "new" & vbTab & "1")

        form.btnRefresh.PerformClick()

        Assert.Equal({"new|1||||||||||"}, GridRows())
    End Sub

    ' Needs stubs/ on PATH for its cmd.exe, as the README's test command sets it.
    <Fact>
    Public Sub Run_StartsTheEngineThroughCmdInTheEngineFolderAndWaits()
        Dim engineFolder As String = Directory.CreateDirectory(Path.Combine(folder, "engine")).FullName
        Dim engine As String = Path.Combine(engineFolder, "engine.exe")
        File.WriteAllText(engine, "#!/bin/sh" & vbLf & "sleep 1" & vbLf & "echo ran > ran.txt" & vbLf)
        Process.Start("chmod", "+x " & engine).WaitForExit()
        form.txtAEMEngineLocation.Text = engine

        form.cmdRun.PerformClick()

        Assert.True(File.Exists(Path.Combine(engineFolder, "ran.txt")))
    End Sub
End Class
