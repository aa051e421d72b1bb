#Region "Imports"

Imports System.IO
Imports Microsoft.Win32
#End Region

Public Class Form1

    ''' <summary>
    ''' Точка входа.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run receives the default instance of Form1, which Visual Basic creates on
        ' first use.
        Application.Run(Form1)
    End Sub

    ''' <summary>
    ''' Выполняет построение списка программ, хранимых в системном реестре.
    ''' </summary>
    ''' <returns>Строка "Всего записей: X", где X - найденное число ключей.</returns>
    Public Function enumeratePrograms() As String

        ' Очищаем список
        pList.Items.Clear()

        Dim strSubkey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Dim lRegKey As RegistryKey = Registry.LocalMachine.OpenSubKey(strSubkey)

        Dim strAppKeys() As String = lRegKey.GetSubKeyNames()
        Dim intCounter As Integer
        For intCounter = 0 To strAppKeys.Length - 1
            Dim strFullKeyName As String = strSubkey & "\" & strAppKeys(intCounter)
            Dim rkId As RegistryKey = Registry.LocalMachine.OpenSubKey(strFullKeyName)
            ' GetValue returns Nothing when the entry has no DisplayName value.
            Dim strDisplayName As String = rkId.GetValue("DisplayName")
            rkId.Close()

            ' Если разделы не имеют DisplayName, то это скрытые ключи!
            If strDisplayName = Nothing Then
                ' Entries without a display name are still listed, as the strHidden prefix plus
                ' the subkey name. The list therefore always has one line per subkey.
                strDisplayName = My.Resources.strHidden & strAppKeys(intCounter)
            End If

            ' pList is sorted, so the order shown is alphabetical, not registry order. Hidden
            ' entries group together by their shared prefix.
            pList.Items.Add(strDisplayName)
        Next
        lRegKey.Close()

        ' The count covers every subkey, hidden ones included.
        Return My.Resources.strKeys & strAppKeys.Length.ToString
    End Function

    ''' <summary>
    ''' Производит экспорт списка программ в текстовый файл.
    ''' </summary>
    ''' <returns>Возвращает истину, если экспорт выполнен успешно</returns>
    Public Function exportToFile(Optional ByVal blIncludeHiddenKeys As Boolean = False) As Boolean
        dlgSave.ShowDialog()

        ' On cancel the file name is empty, and Visual Basic treats "" as equal to Nothing. The
        ' function then returns its default, False.
        If dlgSave.FileName = Nothing Then Exit Function

        Dim strFileName As String = dlgSave.FileName
        ' Clearing the stored file name means a later cancel is not taken as the previous file.
        dlgSave.FileName = ""
        ' CreateText overwrites an existing file of the same name.
        Dim sw As StreamWriter = File.CreateText(strFileName)
        Try
            sw.WriteLine(readInsApp(blIncludeHiddenKeys))
        Finally
            sw.Close()
        End Try
        MsgBox(My.Resources.strExportCompleted, MsgBoxStyle.Information, Me.Text)

        sw = Nothing
        exportToFile = True
    End Function

    ''' <summary>
    ''' Считывает список ключей, записанных в системном реестре.
    ''' </summary>
    ''' <param name="includeHiddenKeys">Учитывать скрытые ключи (ключи, у которых не задано поле DisplayName)</param>
    ''' <returns>Список ключей реестра в формате, предназначенном для сохранения в файле.</returns>
    Public Function readInsApp(ByVal includeHiddenKeys As Boolean) As String
        Dim strSubkey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Dim lRegKey As RegistryKey = Registry.LocalMachine.OpenSubKey(strSubkey)
        Dim intCounter As Integer

        Dim strAppKeys() As String = lRegKey.GetSubKeyNames()
        ' The header counts all subkeys, even when hidden ones are left out. Example: 120 subkeys,
        ' 15 of them hidden, without hidden keys gives "120" followed by 105 names.
        Dim strApps As String = My.Resources.strKeys & strAppKeys.Length.ToString & vbCrLf
        For intCounter = 0 To strAppKeys.Length - 1
            Dim strFullKeyName As String = strSubkey & "\" & strAppKeys(intCounter)
            Dim rkId As RegistryKey = Registry.LocalMachine.OpenSubKey(strFullKeyName)
            Dim strAllRegValue As String = rkId.GetValue("DisplayName")
            rkId.Close()

            ' An empty DisplayName also counts as missing here, because "" equals Nothing.
            If strAllRegValue = Nothing And includeHiddenKeys = True Then
                strAllRegValue = My.Resources.strHidden & strAppKeys(intCounter)
            End If

            ' A skipped entry stays Nothing, so the concatenation below adds no blank line.
            If Not strAllRegValue = Nothing Then
                strAllRegValue = strAllRegValue & vbCrLf
            End If
            strApps = strApps & strAllRegValue
        Next
        lRegKey.Close()
        Return strApps
    End Function

    ''' <summary>
    ''' Выход из программы.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Отображает информацию о программе.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(My.Resources.strProductName & vbCrLf & My.Resources.strVersion & Application.ProductVersion & vbCrLf & My.Resources.strProductDescription & vbCrLf & "(c) 2002-2007 Alex Sample", MsgBoxStyle.OkOnly, My.Resources.strProductName)
    End Sub

    ''' <summary>
    ''' Выполняет построение списка программ, хранимых в системном реестре.
    ''' </summary>
    Private Sub EnumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnumToolStripMenuItem.Click
        lbKeys.Text = enumeratePrograms()
    End Sub

    ''' <summary>
    ''' Открывает в браузере адрес страницы поддержки.
    ''' </summary>
    Private Sub websiteMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles websiteMenuItem2.Click
        Try
            Dim WshShell = CreateObject("WScript.Shell")
            ' Run opens the support address through the shell's default handler. Any failure is
            ' caught below.
            WshShell.Run(My.Resources.strSupURL)
            WshShell = Nothing
        Catch
            MsgBox("Произошла ошибка при выполнении команды.", MsgBoxStyle.Information, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Выполняет экспорт списка программ в текстовый файл.
    ''' </summary>
    Private Sub ExportToFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToFileToolStripMenuItem.Click
        If Form2.ShowDialog() = DialogResult.OK Then exportToFile(Form2.chkHiddenKeys.Checked)
    End Sub

    Private Sub tsBtnEnum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnEnum.Click
        lbKeys.Text = enumeratePrograms()
    End Sub

    Private Sub tsBtnExport_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnExport.ButtonClick
        exportToFile()
    End Sub

    Private Sub tsBtnExportHidden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnExportHidden.Click
        exportToFile(True)
    End Sub
End Class
