' Closes when OK is clicked and, on every resize, shows the form's current height and width in two
' labels.
Imports System.Windows.Forms

Public Class frmMessageBox

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub frmMessageBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Resize fires on each size change, so the labels follow the live size in pixels.
    ''' </summary>
    Private Sub frmMessageBox_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        lblHeight.Text = "H: " & Height
        lblWidth.Text = "W:" & Width
    End Sub
End Class
