Option Strict Off
Option Explicit On

Partial Public Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    Private Sub cmdUpdateScreen_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateScreen.Click, RefreshScreen.Click, Me.Load
        'This button only makes sense when we are reading local data, so
        'make the button disappear because it is no longer active.
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerAo.Visible = False

        ' FormLoading is True only while RefreshScreenData runs.
        FormLoading = True
        RefreshScreenData()
        FormLoading = False
    End Sub

    Private Sub cmdUpdateControllerAo_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateControllerAo.Click, UpdateController.Click
        Dim SaveDisableFlag As Boolean
        Dim AutoPollFlag As Boolean

        ' Val reads only the leading number, so blank or non-numeric text counts as 0. Equal min
        ' and max are accepted.
        If Val(txtEuHigh.Text) < Val(txtEuLow.Text) Then
            MsgBox("The Airflow Volume Min Airflow setting must be less than Airflow Volume Max Airflow setting", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Keep the previous settings so they are put back exactly as they were, rather than forced
        ' on afterwards.
        SaveDisableFlag = DisableControllerDataRequests
        AutoPollFlag = AutopollEnable

        ' Polling is held off only while UpdateControllerAo runs.
        DisableControllerDataRequests = True
        AutopollEnable = False
        UpdateControllerAo()

        DisableControllerDataRequests = SaveDisableFlag
        AutopollEnable = AutoPollFlag

        'Controller/target data may be changing, so indicate that we 
        'need to write the flash!
        NeedToCommitToFlash = True
    End Sub


End Class
