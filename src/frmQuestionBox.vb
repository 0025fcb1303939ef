''' <summary>
''' Each of the four answer buttons writes its own number, as the string "1" to "4", into the shared
''' QuestionBoxResponse and then closes the form; closing it any other way sets nothing here, so
''' that value keeps whatever it held before.
''' </summary>
Public Class frmQuestionBox

    Private Sub cmdAnswer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnswer1.Click
        QuestionBoxResponse = "1"
        Me.Close()
    End Sub

    Private Sub cmdAnswer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnswer2.Click
        QuestionBoxResponse = "2"
        Me.Close()
    End Sub

    Private Sub cmdAnswer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnswer3.Click
        QuestionBoxResponse = "3"
        Me.Close()
    End Sub

    Private Sub cmdAnswer4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnswer4.Click
        QuestionBoxResponse = "4"
        Me.Close()
    End Sub
End Class
