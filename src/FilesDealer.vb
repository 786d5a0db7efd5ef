''' <summary>
''' Shows a save-file dialog with the given title and filter, and returns the chosen path, or an
''' empty string unless the user confirms with OK.
''' </summary>
Public Class FilesDealer


    Public Shared Function GetFilePath(ByVal DialogTitle As String, ByVal Filter As String) As String
        Using fd As New SaveFileDialog
            With fd
                .Filter = Filter
                .Title = DialogTitle
                If Not .ShowDialog = Windows.Forms.DialogResult.OK Then Return ""
                Return fd.FileName
            End With
        End Using
    End Function

End Class
