''' <summary>
''' Runs the installer form against a fresh temp folder and checks the written files byte for byte
''' against reference stubs.
''' </summary>
Public Class InstallTest

    <Fact>
    Public Sub InstallWritesEachPayloadFileIntoTheFolder()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim window As New Setup()
        window.Show()
        window.FolderBox.Text = folder
        window.InstallButton.PerformClick()
        ' The stubs sit four levels above the build output; each must match an installed file in
        ' both name and bytes.
        Dim stubs As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")
        For Each stub As String In IO.Directory.GetFiles(stubs)
            Assert.Equal(IO.File.ReadAllBytes(stub), IO.File.ReadAllBytes(IO.Path.Combine(folder, IO.Path.GetFileName(stub))))
        Next
        Assert.Contains("installed", window.StatusLabel.Text)
        window.Close()
    End Sub

End Class
