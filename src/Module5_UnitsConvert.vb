Module Module5_UnitsConvert
    'constants
    'Constants to convert cfm from/to other flow units
    Const Cms2Cfm As Double = 2119
    ''' <summary>
    ''' Each reverse constant is the reciprocal of its forward one (1 / 2119 here), so a value
    ''' converted out and back comes back unchanged apart from display rounding.
    ''' </summary>
    Const Cfm2Cms As Double = 0.00047192071731949034

    Const Cmm2Cfm As Double = 35.32
    Const Cfm2Cmm As Double = 0.028312570781426953

    Const Cmh2Cfm As Double = 0.589
    Const Cfm2Cmh As Double = 1.697792869269949

    Const Lpm2Cfm As Double = 0.0353
    Const Cfm2Lpm As Double = 28.328611898016998

    Const Lps2Cfm As Double = 2.119
    Const Cfm2Lps As Double = 0.47192071731949026

    'Velocity - FPM/MPM conversion
    Const Fpm2Mpm As Double = 0.3048
    Const Mpm2Fpm As Double = 3.280839895013123
    ''' <summary>
    ''' Metres per minute divided by 60: 0.3048 / 60 = 0.00508.
    ''' </summary>
    Const Fpm2Mps As Double = 0.00508
    Const Mps2Fpm As Double = 196.85039370078738

    'Constants to convert inches - cm
    Const In2Cm As Double = 2.54
    Const Cm2In As Double = 0.39370078740157477

    'UI units and strings
    Public UiUnits
    Public UiUnitsText As String = "CFM"
    Public UiDisplayPrecision As String = "#0."
    Public UiDisplayPrecisionIndex As Integer 'if zero then no rounding to fraction

    Public UiVelUnits
    Public UiVelUnitsText As String = "FPM"
    Public UiVelDisplayPrecision As String = "#0."
    Public UiVelDisplayPrecisionIndex As Integer 'if zero then no rounding to fraction


    Dim CalcValue

    ''' <summary>
    ''' Returns a formatted string where rounding is applied and a raw Double otherwise, so callers
    ''' must accept either. Val reads only a leading number, so empty or non-numeric input converts
    ''' as zero.
    ''' </summary>
    Public Function ConvertCfmToUiUnits(ByVal Xu)
        'convert cfm value into UI display units and subject UI unit rounding
        'Cfm - values in cfm
        Select Case UiUnits
            Case 0 'cfm
                If UiDisplayPrecisionIndex = 0 Then
                    CalcValue = Format(Val(Xu), "0")    'round to zero decimals
                Else
                    CalcValue = Format(Val(Xu), UiDisplayPrecision)
                End If

            Case 1 'cms
                If UiDisplayPrecisionIndex = 0 Then
                    ' For example, 1000 cfm gives about 0.472 cms.
                    CalcValue = Val(Xu) * Cfm2Cms
                Else
                    CalcValue = Format(Val(Xu) * Cfm2Cms, UiDisplayPrecision)
                End If

            Case 2 'cmm
                If UiDisplayPrecisionIndex = 0 Then
                    CalcValue = Val(Xu) * Cfm2Cmm
                Else
                    CalcValue = Format(Val(Xu) * Cfm2Cmm, UiDisplayPrecision)
                End If

            Case 3 'cmh
                If UiDisplayPrecisionIndex = 0 Then
                    CalcValue = Val(Xu) * Cfm2Cmh
                Else
                    CalcValue = Format(Val(Xu) * Cfm2Cmh, UiDisplayPrecision)
                End If

            Case 4 'lps
                If UiDisplayPrecisionIndex = 0 Then
                    CalcValue = Val(Xu) * Cfm2Lps
                Else
                    CalcValue = Format(Val(Xu) * Cfm2Lps, UiDisplayPrecision)
                End If

            ' lpm
            Case 5
                If UiDisplayPrecisionIndex = 0 Then
                    CalcValue = Val(Xu) * Cfm2Lpm
                Else
                    CalcValue = Format(Val(Xu) * Cfm2Lpm, UiDisplayPrecision)
                End If

        End Select

        ConvertCfmToUiUnits = CalcValue

    End Function

    ''' <summary>
    ''' Applies no rounding and reverses ConvertCfmToUiUnits for the same UiUnits setting.
    ''' </summary>
    Public Function ConvertUiUnitsToCfm(ByVal XCfm)
        'convert UI display value into cfm value
        'Cfm - values in cfm
        Select Case UiUnits
            Case 0 'cfm
                CalcValue = Val(XCfm)

            Case 1 'cms
                CalcValue = Val(XCfm) * Cms2Cfm

            Case 2 'cmm
                CalcValue = Val(XCfm) * Cmm2Cfm

            Case 3 'cmh
                CalcValue = Val(XCfm) * Cmh2Cfm

            Case 4 'lps
                CalcValue = Val(XCfm) * Lps2Cfm

            Case 5
                CalcValue = Val(XCfm) * Lpm2Cfm

        End Select

        ConvertUiUnitsToCfm = CalcValue

    End Function

    ''' <summary>
    ''' Uses codes 0 to 2 for fpm, mpm and mps, set apart from the flow units.
    ''' </summary>
    Public Function ConvertFpmToUiVelUnits(ByVal Xu)
        'convert fpm value into UI velocity units and subject UI unit rounding
        'Fpm - values in fpm
        Select Case UiVelUnits
            Case 0 'fpm
                If UiVelDisplayPrecisionIndex = 0 Then
                    CalcValue = Format(Val(Xu), "0")    'round to zero decimals
                Else
                    CalcValue = Format(Val(Xu), UiVelDisplayPrecision)
                End If

            Case 1 'mpm
                If UiVelDisplayPrecisionIndex = 0 Then
                    CalcValue = Val(Xu) * Fpm2Mpm
                Else
                    CalcValue = Format(Val(Xu) * Fpm2Mpm, UiVelDisplayPrecision)
                End If

            Case 2 'mps
                If UiVelDisplayPrecisionIndex = 0 Then
                    ' For example, 1000 fpm gives 5.08 m/s.
                    CalcValue = Val(Xu) * Fpm2Mps
                Else
                    CalcValue = Format(Val(Xu) * Fpm2Mps, UiVelDisplayPrecision)
                End If
        End Select

        ConvertFpmToUiVelUnits = CalcValue

    End Function

    Public Function ConvertUiVelUnitsToFpm(ByVal XCfm)
        'convert UI velocity value into fpm value
        'Fpm - values in fpm
        Select Case UiVelUnits
            Case 0 'fpm
                CalcValue = Val(XCfm)

            Case 1 'mpm
                CalcValue = Val(XCfm) * Mpm2Fpm

            Case 2 'mps
                CalcValue = Val(XCfm) * Mps2Fpm
       
        End Select

        ConvertUiVelUnitsToFpm = CalcValue

    End Function
    ''' <summary>
    ''' Dimensions follow UiUnits, not UiVelUnits, so a metric flow choice also shows centimetres.
    ''' </summary>
    Public Function ConvertInToUi(ByVal Xin)
        'Input dimensions in inches
        'Output - Based on Ui selection in CM
        If UiUnits = 0 Then
            CalcValue = Xin
        Else
            CalcValue = Xin * In2Cm
        End If

        ConvertInToUi = CalcValue
    End Function

    Public Function ConvertUiToIn(ByVal Xcm)
        'Input dimensions in Cm (via UI)
        'Output - Inches (internal unit)

        If UiUnits = 0 Then
            CalcValue = Xcm
        Else
            CalcValue = Xcm * Cm2In
        End If

        ConvertUiToIn = CalcValue
    End Function

End Module
