Imports System.Reflection

''' <summary>
''' The expected values are the program assembly's own attributes, so the test holds whatever they
''' are set to.
''' </summary>
Public Class AboutBoxTests

    <Fact>
    Public Sub ShownAboutBoxShowsTheAssemblyInformation()
        ' GetType(AboutBox).Assembly picks the program's assembly, not the test assembly that is
        ' running.
        Dim program = GetType(AboutBox).Assembly
        Using about As New AboutBox
            ' The box is shown before the checks, so anything it sets up on showing has already
            ' run.
            about.Show()
            Assert.Equal("About " & program.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, about.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyProductAttribute)().Product, about.LabelProductName.Text)
            ' The version comes from the assembly name, not from an attribute.
            Assert.Equal("Version " & program.GetName().Version.ToString, about.LabelVersion.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, about.LabelCopyright.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCompanyAttribute)().Company, about.LabelCompanyName.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyDescriptionAttribute)().Description, about.TextBoxDescription.Text)
            ' Only checks that some logo image is set.
            Assert.NotNull(about.LogoPictureBox.Image)
        End Using
    End Sub
End Class
