Module GenUtils
    Public Function BooleanToInt(ByVal DataIn As Boolean) As Integer
        If DataIn = True Then
            Return 1
        Else
            Return 0
        End If

    End Function
    Public Function SignedByteToInt(ByVal DataIn As Integer) As Integer
        ' We need to check the most significant bit.
        ' If the result is True, then the dataIn is negative
        ' So, we have to use two's compliment

        If DataIn And &H80 Then
            ' Input is expected in 0..255; &HF0 = 240 becomes -16.
            DataIn = DataIn - 256
        End If

        SignedByteToInt = DataIn
    End Function


    Public Function IntToBoolean(ByVal DataIn As Integer) As Boolean
        Return Not DataIn = 0  ' Convert From Cardinal to Boolean
    End Function

    Public Function BooleanFromBIT(ByVal Data As Integer, ByVal BIT As Integer) As Boolean
        ' BIT is zero-based: BIT 0 tests the value 1.
        If (Data And CLng(Math.Pow(2, BIT))) = 0 Then
            BooleanFromBIT = False
        Else
            BooleanFromBIT = True
        End If

    End Function
    Public Function HighByte(ByVal Data As Long) As Integer
        Dim NewData As Long
        ' Int floors, so negative Data still yields 0..255 after the mask, e.g. -1 gives 255.
        NewData = Int(Data / 256)
        NewData = NewData And &HFF
        Return NewData

    End Function
    Public Function LowByte(ByVal Data As Long) As Integer

        Return Data And &HFF
    End Function
    Public Function SignedInt(ByVal LowByte As Integer, ByVal HighByte As Integer) As Integer

        Dim TempDWord As Long
        ' Example: low &H34, high &HFF gives &HFF34 = 65332, above &H7FFF, so the result is 65332
        ' - 65536 = -204.
        TempDWord = (HighByte * 256L) + LowByte

        If TempDWord > &H7FFF Then
            Return TempDWord - &H10000
        Else
            Return TempDWord
        End If


    End Function
End Module
