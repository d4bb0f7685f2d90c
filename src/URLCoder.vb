''' <summary>
''' Converts strings to and from URL percent-encoding, one character at a time. URLEncode keeps
''' ASCII letters and digits and turns every other character into "%" plus its hex code, with space
''' optionally written as "+". URLDecode reverses this, reading "+" as a space and "%XX" as the
''' character with that code. The two functions share no state.
''' </summary>
Module URLCoder

    '----------------------------------------------------------------------------------'
    ' Name: URLEncode
    ' Desc: URLEncode a string, so that it is valid as an URL
    '----------------------------------------------------------------------------------'
    Public Function URLEncode(ByVal StringToEncode As String, Optional ByVal _
        UsePlusRatherThanHexForSpace As Boolean = False) As String

        Dim TempAns As String
        Dim CurChr As Integer

        CurChr = 1

        Do Until CurChr - 1 = Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, CurChr, 1))
                ' These ranges are the codes for 0-9, A-Z and a-z, so punctuation such as "-", "."
                ' and "_" is also escaped.
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, CurChr, 1)
                Case 32
                    If UsePlusRatherThanHexForSpace = True Then
                        TempAns = TempAns & "+"
                    Else
                        ' Hex(32) is "20", so a space becomes "%20".
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    ' PadLeft keeps single-digit codes two digits wide, for example a line feed
                    ' (10) gives "A" and then "%0A".
                    TempAns = TempAns & "%" & _
                        Hex(Asc(Mid(StringToEncode, CurChr, 1))).PadLeft(2, "0"c)
            End Select

            CurChr = CurChr + 1
        Loop

        URLEncode = TempAns
    End Function

    '----------------------------------------------------------------------------------'
    ' Name: URLDecode
    ' Desc: Decode an URL encoded string
    '----------------------------------------------------------------------------------'
    Public Function URLDecode(ByVal StringToDecode As String) As String
        Dim TempAns As String
        Dim CurChr As Integer

        CurChr = 1

        ' The loop stops after the last character.
        Do Until CurChr - 1 >= Len(StringToDecode)
            Select Case Mid(StringToDecode, CurChr, 1)
                Case "+"
                    TempAns = TempAns & " "
                Case "%"
                    ' Only a "%" with two hex digits after it is decoded; any other "%" stays.
                    If Mid(StringToDecode, CurChr + 1, 2) Like "[0-9A-Fa-f][0-9A-Fa-f]" Then
                        ' For example, "%41" gives Val("&h41") = 65, and Chr(65) is "A".
                        TempAns = TempAns & _
                                Chr(Val("&h" & Mid(StringToDecode, CurChr + 1, 2)))
                        ' This step and the increment below together move past the whole
                        ' three-character "%XX" group.
                        CurChr = CurChr + 2
                    Else
                        TempAns = TempAns & "%"
                    End If
                Case Else
                    TempAns = TempAns & Mid(StringToDecode, CurChr, 1)
            End Select

            CurChr = CurChr + 1
        Loop

        URLDecode = TempAns
    End Function

End Module
