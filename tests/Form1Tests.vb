''' <summary>
''' Tests of Form1's jobs. The test command points MONO_REGISTRY_PATH at a fresh folder, and each
''' test fills its Uninstall key with two named entries and one without a DisplayName.
''' </summary>
Public Class Form1Tests

    Private Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"

    Public Sub New()
        Registry.LocalMachine.DeleteSubKeyTree(Uninstall, False)
        Registry.LocalMachine.CreateSubKey(Uninstall & "\b").SetValue("DisplayName", "Beta")
        Registry.LocalMachine.CreateSubKey(Uninstall & "\a").SetValue("DisplayName", "Alpha")
        Registry.LocalMachine.CreateSubKey(Uninstall & "\kb1").SetValue("UninstallString", "x")
    End Sub

    <Fact>
    Public Sub EnumerateListsEveryKeyAndCountsThem()
        Dim form As New syleBex.Form1()
        Assert.Equal("Keys: 3", form.enumeratePrograms())
        Dim pList As ListBox = form.Controls("pList")
        Assert.Equal({"Alpha", "Beta", "Hidden: kb1"}, pList.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ExportTextCountsEveryKeyAndListsHiddenKeysOnlyWhenAsked()
        Dim form As New syleBex.Form1()
        ' The registry's order of subkeys is not fixed here, so the lines after the header are sorted.
        Assert.Equal({"Keys: 3", "", "Alpha", "Beta"}, SortedLines(form.readInsApp(False)))
        Assert.Equal({"Keys: 3", "", "Alpha", "Beta", "Hidden: kb1"}, SortedLines(form.readInsApp(True)))
    End Sub

    <Fact>
    Public Sub ExportWritesTheTextToTheChosenFileAndAddsTxtEachTime()
        Dim form As New syleBex.Form1()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Using AnswerDialogs(Path.Combine(folder, "first"), Path.Combine(folder, "second"))
            Assert.True(form.exportToFile())
            Assert.True(form.exportToFile(True))
        End Using
        Assert.Equal(form.readInsApp(False) & Environment.NewLine, File.ReadAllText(Path.Combine(folder, "first.txt")))
        Assert.Equal(form.readInsApp(True) & Environment.NewLine, File.ReadAllText(Path.Combine(folder, "second.txt")))
    End Sub

    <Fact>
    Public Sub ExportThatFailsReadingTheRegistryLeavesTheFileClosed()
        Registry.LocalMachine.DeleteSubKeyTree(Uninstall)
        Dim form As New syleBex.Form1()
        Dim fileName As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".txt")
        Using AnswerDialogs(fileName)
            Assert.Throws(Of NullReferenceException)(Function() form.exportToFile())
        End Using
        File.WriteAllText(fileName, "")
    End Sub

    ''' <summary>
    ''' Answers the export's modal dialogs from a timer on the test's thread: each save dialog gets
    ''' the next of the given paths, and the completed message is closed.
    ''' </summary>
    Private Shared Function AnswerDialogs(ByVal ParamArray paths() As String) As Timer
        Dim fileNames As New Queue(Of String)(paths)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    Dim fileNameBox As ComboBox = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    If fileNameBox Is Nothing Then
                        dialog.Close()
                    Else
                        fileNameBox.Text = fileNames.Dequeue()
                        dialog.AcceptButton.PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Return timer
    End Function

    Private Shared Function SortedLines(ByVal text As String) As String()
        Dim lines() As String = text.Split({vbCrLf}, StringSplitOptions.None)
        Return lines.Take(1).Concat(lines.Skip(1).OrderBy(Function(l) l, StringComparer.Ordinal)).ToArray()
    End Function

End Class
