''' <summary>
''' Opens the About and Instructions windows from the main window's buttons, checks what they show
''' against the program's assembly and resources, and checks that their buttons close them.
''' </summary>
Public Class WindowsTests

    Private Shared Function OpenForm(Of T As Form)() As T
        ' Gives Nothing when no form of type T is open, which is how the tests see that a window
        ' closed.
        Return Application.OpenForms.OfType(Of T).SingleOrDefault
    End Function

    <Fact>
    Public Sub AboutShowsTitleAndVersionAndOkCloses()
        Using F As Main = ShowMain()
            F.ButtonAbout.PerformClick()
            Dim Box As About = OpenForm(Of About)()
            Dim Program As Assembly = GetType(Main).Assembly

            Assert.Equal(Program.GetCustomAttribute(Of AssemblyTitleAttribute).Title, Box.LabelTitle.Text)
            ' Contains rather than Equal, because the label puts "Version " before the number.
            Assert.Contains(Program.GetName.Version.ToString, Box.LabelVersion.Text)

            Box.ButtonOK.PerformClick()
            Assert.Null(OpenForm(Of About)())
        End Using
    End Sub

    <Fact>
    Public Sub InstructionsShowsItsTextAndCloseCloses()
        Using F As Main = ShowMain()
            F.ButtonInst.PerformClick()
            Dim Box As Instructions = OpenForm(Of Instructions)()
            Dim Text As String = New ComponentModel.ComponentResourceManager(GetType(Instructions)).GetString("RichTextBox1.Text")

            Assert.Contains("Calculate", Text)
            ' Line endings are made the same on both sides, because the text box and the resource
            ' may differ in them.
            Assert.Equal(Text.Replace(vbCrLf, vbLf), Box.RichTextBox1.Text.Replace(vbCrLf, vbLf))

            Box.ButtonClose.PerformClick()
            Assert.Null(OpenForm(Of Instructions)())
        End Using
    End Sub

End Class
