Imports System.Reflection

Public Class DialogFormsTests

    <Fact>
    Public Sub AboutBox_ShowsTitleAndVersionOfTheAssembly()
        Dim Program As Assembly = GetType(frm_Main).Assembly
        Using Box As New AboutBox
            Box.Show()

            ' The expected title is read from the AssemblyTitleAttribute of the assembly that
            ' holds frm_Main, so the test follows whatever title the project sets.
            Assert.Equal(Program.GetCustomAttribute(Of AssemblyTitleAttribute).Title, Box.lbl_Title.Text)
            Assert.Equal("Version " & Program.GetName.Version.ToString, Box.lbl_Version.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CodeViewer_ShowsTheGeneratedTextExactly()
        Dim Code As String = GenerateEventsDeclarations(GetType(Button), "btn", {"Click", "TextChanged"})
        Using Viewer As New frm_CodeViewer With {.GeneratedCode = Code}
            Viewer.Show()

            Assert.Equal(Code, Viewer.txt_Code.Text)
            ' Besides matching the text exactly, the code box must not be editable by the user.
            Assert.True(Viewer.txt_Code.ReadOnly)
        End Using
    End Sub

End Class
