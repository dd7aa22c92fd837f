' Stand-in for the updater CTwinnerUpdate.exe that the program starts for an online update; the
' real updater cannot be had here. It cannot download anything: it reads UpdateControl.txt from the
' program's folder and reports what it was asked to update and what it found in Backup/, on the
' console and in UpdateLog.txt.
Module Program

    Sub Main()
        ' Under Mono the started path may hold "\", and the working folder is the parent's, so the
        ' program's folder is taken from the path this was started with.
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(Environment.GetCommandLineArgs()(0).Replace("\", "/")))
        Dim control As String = Path.Combine(folder, "UpdateControl.txt")
        Dim backup As String = Path.Combine(folder, "Backup")
        Dim report As New List(Of String) From {
            Now.ToString("yyyy/MM/dd HH:mm:ss") & " 更新要求 : " & If(File.Exists(control), File.ReadAllText(control), "(無 UpdateControl.txt)")}
        If Directory.Exists(backup) Then
            For Each f As String In Directory.GetFiles(backup)
                report.Add("備份 : " & Path.GetFileName(f))
            Next
        End If
        report.ForEach(AddressOf Console.WriteLine)
        File.AppendAllLines(Path.Combine(folder, "UpdateLog.txt"), report)
    End Sub

End Module
