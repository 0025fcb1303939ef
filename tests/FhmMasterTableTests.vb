''' <summary>
''' frmFhmMasterTable, the fume-hood master table, against the stand-in controller.
''' </summary>
Public Class FhmMasterTableTests

    <Fact>
    Public Sub TheTableShowsTheControllersFumeHoodSettings()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Query("avSet=3,10,250") ' fume hood mode shows the table's button
                   Dim Sash() As String = SelectSetpointInputTests.Fields(Controller.Query("sashDef="))
                   Dim Row1() As String = SelectSetpointInputTests.Fields(Controller.Query("vavCfg=1"))
                   Dim Purge() As String = SelectSetpointInputTests.Fields(Controller.Query("purgeCfg="))
                   ShowUiWindow("frmSelectSetpointInput", 0, 0)
                   frmSelectSetpointInput.cmdShowMasterTable.PerformClick()
                   With frmFhmMasterTable
                       Assert.True(.Visible)
                       Assert.Equal(CStr(Val(Sash(0)) * 12), .txtMaxVertSashWidth.Text)
                       Assert.True({ .rbNoSashInputs, .rbVertSash, .rbHorzSash, .rbCombSash}(Sash(6)).Checked)
                       Assert.Equal({Row1(1), Row1(16)}, { .txt_vav1_cfg_setpoint.Text, .txt_vav1_Cfg_fvAlarm_lower_limit.Text})
                       Assert.Equal(Purge(2), .txtpurgeCfgPurgeCfm.Text)
                       .Close()
                   End With
                   frmSelectSetpointInput.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEditedValueIsReadBackFromTheController()
        Ui.Run(Sub()
                   Controller.Connect()
                   ' row 0's sash position lower limit differs from the other rows' own
                   Controller.Query("vavCfg=0,sashalrm,5,5,7,18,1")
                   Dim SashLow As String = SelectSetpointInputTests.Fields(Controller.Query("vavCfg=2"))(26)
                   ShowUiWindow("frmFhmMasterTable", 0, 0)
                   With frmFhmMasterTable
                       .txt_vav2_Cfg_cfmMaxVol.Text = "1300"
                       Raise(.txt_vav2_Cfg_cfmMaxVol, "KeyDown", New KeyEventArgs(Keys.D3))
                       .rbCombSash.PerformClick()
                       .cmdUpdateControllerAo.PerformClick()
                       Dim Row2() As String = SelectSetpointInputTests.Fields(Controller.Query("vavCfg=2"))
                       Assert.Equal({"1300", SashLow}, {Row2(3), Row2(26)})
                       Assert.Equal("3", SelectSetpointInputTests.Fields(Controller.Query("sashDef="))(6))
                       .Close()
                   End With
                   Controller.Reset()
               End Sub)
    End Sub
End Class
