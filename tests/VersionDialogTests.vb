Public Class VersionDialogTests

    <Fact>
    Public Sub Load_FillsLabelsFromAssemblyInformationAndIcon()
        Dim program As Assembly = GetType(fVersionInfo).Assembly
        Using dialog As New fVersionInfo
            dialog.Show()
            Assert.Equal(program.GetCustomAttribute(Of AssemblyProductAttribute).Product, dialog.lAppName.Text)
            Assert.Equal("Version " & program.GetName.Version.ToString, dialog.lVersion.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute).Copyright, dialog.lCopyright.Text)
            Assert.StartsWith("https://", dialog.lWebsite.Text)
            Assert.Equal(New System.Drawing.Size(32, 32), dialog.PictureBox1.Image.Size)
        End Using
    End Sub

End Class
