''' <summary>
''' Serves as a menu of screens: each button's Click handler passes one screen name and two integers
''' to ShowUiWindow, and only the airflow handler changes the screen before passing its name. To add
''' a screen, add a button and a handler like these. The handlers share no state in this class and
''' can fire in any order.
''' </summary>
Public Class frmSelectFormToDisplay

    Private Sub cmdDisplayFrmActuator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayFrmActuator.Click
        ShowUiWindow("frmActuator", 0, 0)
    End Sub

    Private Sub cmdDisplayfrmAiConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmAiConfig.Click
        ShowUiWindow("frmAiConfig", 0, 0)
    End Sub

    Private Sub cmdDisplayfrmAirflow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmAirflow.Click
        ' This refers to the Visual Basic default instance, created on first use. It is the only
        ' screen this menu changes before showing it: its settings panel is shown read only.
        frmAirflow.pnlEnable.Enabled = False
        ' Nothing in this class enables the panel again, so once this button is clicked the panel
        ' stays disabled on that default instance.
        ShowUiWindow("frmAirflow", 0, 0)
    End Sub

    Private Sub cmdDisplayfrmAlarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmAlarms.Click
        ShowUiWindow("frmAlarms", 0, 0)
    End Sub

    Private Sub cmdDisplayfrmAoConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmAoConfig.Click
        ShowUiWindow("frmAoConfig", 0, 0)
    End Sub

    Private Sub cmdDisplayfrmControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmControls.Click
        ShowUiWindow("frmControls", 0, 0)
    End Sub

    Private Sub cmdDisplayfrmIdentification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmIdentification.Click
        ' This is the only handler that passes 1 instead of 0 as the second argument; all others
        ' pass 0 and 0.
        ShowUiWindow("frmIdentification", 1, 0)
    End Sub

    Private Sub cmdDisplayfrmSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmSystem.Click
        ShowUiWindow("frmSystem", 0, 0)
    End Sub

    Private Sub cmdSetpointConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetpointConfiguration.Click
        ' The button's name does not match the screen it opens: it passes frmSetpoints.
        ShowUiWindow("frmSetpoints", 0, 0)
    End Sub
End Class
