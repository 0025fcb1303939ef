''' <summary>
''' Reversibly disguises a string. Scramble shifts each character code by one, alternating +1 and -1
''' from the last character backwards, and puts a random filler character before each one, which
''' doubles the length. Unscramble reads only the even positions from the end and undoes the shifts.
''' </summary>
Module Module4_EncodeDecodeDataFile

    '*****************************************************************************************
    Public Function Unscramble(ByRef Original_Black) As String
        On Error Resume Next
        Dim X
        Dim q
        Dim Original_Clear = ""
        Dim Flipflop

        Flipflop = False
        ' The step of -2 visits only the shifted characters, as long as the length is even. For
        ' example, "xAyC" gives 'C'-1='B', then 'A'+1='B'.
        For X = Len(Original_Black) To 2 Step -2
            q = Mid(Original_Black, X, 1)
            If Flipflop = True Then
                Flipflop = False
                q = Chr(Asc(q) + 1)
            Else
                Flipflop = True
                q = Chr(Asc(q) - 1)
            End If
            Original_Clear = q & Original_Clear
        Next X
        Return Original_Clear
    End Function
    '*****************************************************************************************
    Public Function Scramble(ByRef Original_Clear As String) As String
        On Error Resume Next
        Dim X
        Dim r
        Dim ch
        Dim Original_Black = ""
        Dim Flipflop

        Randomize()
        Flipflop = False
        For X = Len(Original_Clear) To 1 Step -1
            ch = Mid(Original_Clear, X, 1)
            If Flipflop = True Then
                Flipflop = False
                ch = Chr(Asc(ch) - 1)
            Else
                Flipflop = True
                ch = Chr(Asc(ch) + 1)
            End If
            ' The filler code falls between 48 and 169, and Unscramble never reads it.
            r = Chr(Int((122 * Rnd()) + 48))
            Original_Black = r & ch & Original_Black
        Next
        Return Original_Black
    End Function
    '*****************************************************************************************
End Module
