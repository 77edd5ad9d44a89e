''' <summary>
''' Installs the app by writing embedded resources to disk. On load it proposes a "Quick Notes"
''' folder under Program Files. The install click reads whatever path the box holds at that moment,
''' creates that folder, writes eight resource byte arrays into it under fixed file names, and then
''' reports the folder in the status label.
''' </summary>
Public Class Setup

    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FolderBox.Text = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "Quick Notes")
    End Sub

    Private Sub InstallButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallButton.Click
        Dim folder As String = FolderBox.Text
        ' Creates any missing parent folders, and does nothing if the folder already exists.
        My.Computer.FileSystem.CreateDirectory(folder)
        ' False means overwrite, so reinstalling replaces the files; if any write throws, the
        ' later files are skipped and the status text stays unchanged.
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "Quick Notes.exe"), My.Resources.Quick_Notes, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "QN_Uninstall.exe"), My.Resources.QN_Uninstall, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "Uninstall.exe"), My.Resources.Uninstall, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "Update.exe"), My.Resources.Update, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "TwitterVB.dll"), My.Resources.TwitterVB, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "irisskin.dll"), My.Resources.irisskin, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "Interop.IWshRuntimeLibrary.dll"), My.Resources.Interop_IWshRuntimeLibrary, False)
        My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(folder, "Calmness.ssk"), My.Resources.Calmness, False)
        StatusLabel.Text = "Quick Notes is installed in " & folder & "."
    End Sub

End Class
