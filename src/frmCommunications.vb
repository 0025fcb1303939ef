' Form with two clsLEDC fields and a counter. Loading the form resets the counter to zero and
' shows it, and the save handler closes the form.
Imports WindowsApplication1.clsLEDC

Public Class frmCommunications
    Dim Counter As Integer
    Dim myCOMM1 As clsLEDC
    Dim myCOMM2 As clsLEDC
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Counter = 0
        Me.Show()
    End Sub


    Private Sub frmCommunications_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
End Class
