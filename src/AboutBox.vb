Option Strict On
Option Explicit On

Public Class AboutBox
    '  Title, Version and Description are read from the assembly's attributes
    Private Sub AboutBox_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = "About " & My.Application.Info.Title
        lbl_Title.Text = My.Application.Info.Title
        lbl_Version.Text = "Version " & My.Application.Info.Version.ToString
        lbl_Description.Text = My.Application.Info.Description

    End Sub
End Class
