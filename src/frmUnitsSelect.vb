''' <summary>
''' A settings form for choosing volume and velocity units, both for the on-screen display and for
''' the BACnet and AFC readings of the controller on the serial link. RefreshScreenData fills the
''' combos from shared globals (UiUnits, UiVelUnits) and from AVCConfiguration, and it hides both
''' update buttons; it runs on Load and on every Activated. Committing a controller-unit combo
''' paints it yellow and may reveal cmdUpdateController, whose click sends all four controller
''' indices in one flUnits message, clears the highlights and refreshes the screen. Display-unit
''' picks go straight into the shared globals and rebuild cmboUiDisplayPrecision; nothing about them
''' is sent to the controller.
''' </summary>
Public Class frmUnitsSelect


    ''' <summary>
    ''' Saves DisableControllerDataRequests and AutopollEnable, turns both off for the send, then
    ''' restores the saved values rather than fixed ones, so the state in force before the click
    ''' survives.
    ''' </summary>
    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        Dim DisableScreen As Boolean
        Dim Autopoll As Boolean

        DisableScreen = DisableControllerDataRequests
        Autopoll = AutopollEnable


        DisableControllerDataRequests = True
        AutopollEnable = False
        UpdateController()

        DisableControllerDataRequests = DisableScreen
        AutopollEnable = Autopoll

    End Sub

    Private Sub UpdateController()

        ' Fields go in a fixed order: BACnet volume, BACnet velocity, AFC volume, AFC velocity,
        ' ending in a carriage return. For example, indices 2,1,0,3 send "flUnits=2,1,0,3". A
        ' combo with no selection contributes -1.
        frmCommunications.SendMessage("flUnits=" & cmboBacNetUnits.SelectedIndex & "," & cmboBacNetVelocityUnits.SelectedIndex & "," & cmboAfcVolumeUnits.SelectedIndex & "," & cmboAfcVelocityUnits.SelectedIndex & vbCr)

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        ' Clears the yellow marks set by the SelectionChangeCommitted handlers.
        cmboBacNetUnits.BackColor = Color.White
        cmboBacNetVelocityUnits.BackColor = Color.White
        cmboAfcVolumeUnits.BackColor = Color.White
        cmboAfcVelocityUnits.BackColor = Color.White

        ' Reloads the combos from AVCConfiguration, so afterwards they show what those fields
        ' hold, not necessarily what was just sent.
        RefreshScreenData()

    End Sub


    Friend Sub RefreshScreenData()


        ' A programmatic SelectedIndex raises only SelectedIndexChanged, not
        ' SelectionChangeCommitted, so the precision list is not rebuilt here. The value must be
        ' -1 or a valid item index, or an ArgumentOutOfRangeException is thrown.
        cmboUiUnits.SelectedIndex = UiUnits

        CmboVelUnits.SelectedIndex = UiVelUnits

        Label4.Visible = True
        cmboBacNetVelocityUnits.Visible = True

        ' The controller combos are loaded only while the port is open. Otherwise they keep their
        ' current selection and autopolling is switched off.
        If frmCommunications.SerialPort1.IsOpen = True Then

            ' Val reads the leading number of the field, and a non-numeric field gives 0, which
            ' selects the first item. CInt rounds fractions, and a result past the item count
            ' throws.
            cmboBacNetUnits.SelectedIndex = CInt(Val(AVCConfiguration.flUnits1))
            cmboBacNetVelocityUnits.SelectedIndex = CInt(Val(AVCConfiguration.velUnits1))

            cmboAfcVolumeUnits.SelectedIndex = CInt(Val(AVCConfiguration.flUnits1Display))
            cmboAfcVelocityUnits.SelectedIndex = CInt(Val(AVCConfiguration.velUnits1Display))

        Else : AutopollEnable = False

        End If

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

    End Sub

    ''' <summary>
    ''' Activated fires whenever the form regains focus, so values changed elsewhere reappear on
    ''' return. On first show, Load and Activated both run the refresh.
    ''' </summary>
    Private Sub frmUnitsSelect_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        RefreshScreenData()

    End Sub

    Private Sub frmUnitsSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub frmUnitsSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        RefreshScreenData()

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

    End Sub

    ''' <summary>
    ''' Yellow marks a pending change. The send button is offered only with the port open and
    ''' KeyOption16 False; otherwise the mark stays and nothing can be sent from here.
    ''' </summary>
    Private Sub cmboBacNetUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboBacNetUnits.SelectionChangeCommitted

        cmboBacNetUnits.BackColor = Color.Yellow

        If frmCommunications.SerialPort1.IsOpen = True Then
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Stores the index and upper-cased text in the globals, then rebuilds the precision list for
    ''' that unit and stores its default. For example, index 2 lists "0", "0." and "0.0" and stores
    ''' "0.0" at index 2. The rebuilt list is left with no item selected; the default lives only in
    ''' the globals.
    ''' </summary>
    Private Sub cmboUiUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUiUnits.SelectionChangeCommitted

        UiUnits = cmboUiUnits.SelectedIndex

        UiUnitsText = UCase(cmboUiUnits.SelectedItem)

        ' Only indices 0 to 5 are handled; any other value leaves the list and the stored
        ' precision unchanged.
        Select Case UiUnits

            Case 0
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")

                UiDisplayPrecision = "0"
                UiDisplayPrecisionIndex = 0

            Case 1
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                cmboUiDisplayPrecision.Items.Add("0.000")
                cmboUiDisplayPrecision.Items.Add("0.0000")

                UiDisplayPrecision = "0.000"
                UiDisplayPrecisionIndex = 4

            Case 2
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")

                UiDisplayPrecision = "0.0"
                UiDisplayPrecisionIndex = 2


            Case 3
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")

                UiDisplayPrecision = "0."
                UiDisplayPrecisionIndex = 1

            Case 4
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")

                UiDisplayPrecision = "0.00"
                UiDisplayPrecisionIndex = 3

            Case 5
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")

                UiDisplayPrecision = "0."
                UiDisplayPrecisionIndex = 1

        End Select

    End Sub

    ''' <summary>
    ''' For any unit except index 0, choosing "0" is pushed up to "0." where the list holds it (FPM
    ''' leaves "0" alone). Setting SelectedIndex raises
    ''' this event again, and the second pass then passes the check. Unit index 0 always stores "0".
    ''' </summary>
    Private Sub cmboUiDisplayPrecision_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUiDisplayPrecision.SelectedIndexChanged

        UiDisplayPrecision = CStr(cmboUiDisplayPrecision.SelectedItem)
        UiDisplayPrecisionIndex = cmboUiDisplayPrecision.SelectedIndex
        If UiUnits = 0 Then
            UiDisplayPrecision = CStr(0)
            UiDisplayPrecisionIndex = 0


        Else

            If cmboUiDisplayPrecision.SelectedIndex < 1 AndAlso cmboUiDisplayPrecision.Items.Count > 1 Then
                cmboUiDisplayPrecision.SelectedIndex = 1
                UiDisplayPrecision = CStr(cmboUiDisplayPrecision.SelectedItem)
                UiDisplayPrecisionIndex = 1

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on a user pick. Unlike SelectedIndexChanged, it also moves the combo itself back to
    ''' index 0 for unit 0. Each SelectedIndex assignment here raises SelectedIndexChanged, which
    ''' repeats the same checks. For example, with unit 3 the list holds "0" and "0."; picking "0"
    ''' moves to index 1 and stores "0.".
    ''' </summary>
    Private Sub cmboUiDisplayPrecision_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUiDisplayPrecision.SelectionChangeCommitted
        UiDisplayPrecision = CStr(cmboUiDisplayPrecision.SelectedItem)
        UiDisplayPrecisionIndex = cmboUiDisplayPrecision.SelectedIndex

        If UiUnits = 0 Then
            UiDisplayPrecision = CStr(0)
            UiDisplayPrecisionIndex = 0
            cmboUiDisplayPrecision.SelectedIndex = 0


        Else

            If cmboUiDisplayPrecision.SelectedIndex < 1 AndAlso cmboUiDisplayPrecision.Items.Count > 1 Then
                cmboUiDisplayPrecision.SelectedIndex = 1
                UiDisplayPrecision = CStr(cmboUiDisplayPrecision.SelectedItem)
                UiDisplayPrecisionIndex = 1

            End If
        End If

    End Sub


    ''' <summary>
    ''' Same pending-change marking as the BACnet volume combo.
    ''' </summary>
    Private Sub cmboBacNetVelocityUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboBacNetVelocityUnits.SelectionChangeCommitted

        cmboBacNetVelocityUnits.BackColor = Color.Yellow

        If frmCommunications.SerialPort1.IsOpen = True Then
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True

            End If

        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the same cmboUiDisplayPrecision list that the volume units use, but stores its
    ''' default in UiVelDisplayPrecision. A later pick in that list still goes through the precision
    ''' handlers, which write UiDisplayPrecision and test UiUnits.
    ''' </summary>
    Private Sub CmboVelUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmboVelUnits.SelectionChangeCommitted
        UiVelUnits = CmboVelUnits.SelectedIndex
        UiVelUnitsText = UCase(CmboVelUnits.SelectedItem)

        ' Index 1 stores "0." at index 1, and index 2 stores "0.00" at index 3; both offer four
        ' items. Other indices past 0 change nothing.
        Select Case UiVelUnits

            Case 0
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")

                UiVelDisplayPrecision = "0"
                UiVelDisplayPrecisionIndex = 0

            Case 1
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")

                UiVelDisplayPrecision = "0."
                UiVelDisplayPrecisionIndex = 1

            Case 2
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")

                UiVelDisplayPrecision = "0.00"
                UiVelDisplayPrecisionIndex = 3
        End Select

    End Sub

    ''' <summary>
    ''' Marks AFC volume as pending, under the same port and KeyOption16 conditions.
    ''' </summary>
    Private Sub cmboAfcVolumeUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboAfcVolumeUnits.SelectionChangeCommitted
        cmboAfcVolumeUnits.BackColor = Color.Yellow

        If frmCommunications.SerialPort1.IsOpen = True Then
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Marks AFC velocity as pending, under the same conditions.
    ''' </summary>
    Private Sub cmboAfcVelocityUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboAfcVelocityUnits.SelectionChangeCommitted
        cmboAfcVelocityUnits.BackColor = Color.Yellow

        If frmCommunications.SerialPort1.IsOpen = True Then
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True

            End If

        End If

    End Sub

    Private Sub cmboUiUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboUiUnits.SelectedIndexChanged

    End Sub

    Private Sub CmboVelUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboVelUnits.SelectedIndexChanged

    End Sub
End Class
