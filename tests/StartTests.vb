''' <summary>
''' The program's start: My.MyApplication makes frmCommunications its main form, with its
''' controls and resources.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheStartCreatesTheCommunicationsWindow()
        Ui.Run(Sub()
                   Dim App As New My.MyApplication
                   Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                   GetType(My.MyApplication).GetMethod("OnCreateMainForm", Flags).Invoke(App, Nothing)
                   Assert.Same(frmCommunications, GetType(My.MyApplication).GetProperty("MainForm", Flags).GetValue(App))
                   frmCommunications.Show()
                   With frmCommunications
                       Assert.NotNull(.Icon)
                       Assert.Equal("10", .txtTotalWaitSeconds.Text)
                       Assert.Equal(10, TotalWaitSeconds)
                   End With
               End Sub)
    End Sub
End Class
