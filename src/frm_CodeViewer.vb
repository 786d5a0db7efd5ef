Option Strict On
Option Explicit On

Public Class frm_CodeViewer
    '  The generated declarations, kept exactly as generated; they are shown and saved as they are
    Public Property GeneratedCode As String = ""

    Private Sub frm_CodeViewer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        txt_Code.Text = GeneratedCode

    End Sub
    '  an empty path means the user cancelled the save dialog, so nothing is written
    Private Sub ToolStripBtn_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripBtn_Save.Click
        Dim FilePath As String = FilesDealer.GetFilePath("Save Declarations", "Visual Basic Files (*.vb)|*.vb|All Files (*.*)|*.*")
        If FilePath = "" Then Return
        IO.File.WriteAllText(FilePath, GeneratedCode)

    End Sub
End Class
