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

    Private Shared Function SortedLines(ByVal text As String) As String()
        Dim lines() As String = text.Split({vbCrLf}, StringSplitOptions.None)
        Return lines.Take(1).Concat(lines.Skip(1).OrderBy(Function(l) l, StringComparer.Ordinal)).ToArray()
    End Function

End Class
