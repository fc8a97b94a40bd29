''' <summary>
''' Turns a decimal amount into Indian-style words such as "Rupees One Lakh Twenty Three Thousand
''' Four Hundred Fifty Six and Paise Fifty Only". AmountInWord splits the amount's text at the
''' decimal point. It sends the whole part to NumToWord and the two paise digits to cWord3.
''' NumToWord gives the last three digits to cWord3 and the leading digits to cWordG3, which reads
''' them in pairs with Thousand, Lakh and Crore scale words. retWord looks up every single word by
''' value, and strReplicate builds the powers of ten used as scale keys.
''' </summary>
Module AmountInWords
    Public Function strReplicate(ByVal str As String, ByVal intD As Integer) As String
        Dim strReturn As String, j As Integer
        strReplicate = ""
        strReturn = ""
        ' A count of zero or less skips the loop and returns an empty string.
        For j = 1 To intD
            strReturn = strReturn & str
        Next j
        strReplicate = strReturn
        Exit Function
    End Function

    '''''''Amount In Words Functions''''''''''
    Public Function AmountInWord(ByVal Num As Decimal) As String
        Dim StrNum As String, StrWord As String
        Dim strTempDecimal As String

        StrNum = Num
        ' InStr gives the position of the point, and any nonzero position counts as True.
        If InStr(1, StrNum, ".") Then
            strTempDecimal = Mid(StrNum, InStr(1, StrNum, ".") + 1)
            ' A one-digit fraction is padded so that 5.5 reads as fifty paise, not five.
            If Len(strTempDecimal) = 1 Then
                strTempDecimal = strTempDecimal & "0"
            End If
            ' Extra fraction digits are cut off, not rounded: "1.239" keeps "23".
            If Len(strTempDecimal) > 2 Then
                strTempDecimal = Mid(strTempDecimal, 1, 2)
            End If
            StrNum = Mid(StrNum, 1, InStr(1, StrNum, ".") - 1)

            ' Both tests compare the strings as numbers, so a fraction of "00" adds no paise
            ' phrase.
            StrWord = IIf(StrNum = 1, " Rupee ", " Rupees ") + NumToWord(CDbl(StrNum)) + IIf(strTempDecimal > 0, " and Paise" & cWord3(CDbl(strTempDecimal)), "")

        Else
            StrWord = IIf(StrNum = 1, " Rupee ", " Rupees ") + NumToWord(CDbl(StrNum))
        End If

        AmountInWord = StrWord & " Only"
        AmountInWord = AmountInWord
    End Function

    Public Function NumToWord(ByVal Num As Decimal) As String
        Dim strnum As String = ""
        strnum = Num
        ' For 123456, "123" goes to cWordG3 and "456" goes to cWord3.
        If (Len(strnum) <= 3) Then NumToWord = cWord3(CDbl(strnum)) Else NumToWord = cWordG3(CDbl(Mid(strnum, 1, Len(strnum) - 3))) & " " & cWord3(CDbl(Mid(strnum, Len(strnum) - 2)))
    End Function

    Public Function cWordG3(ByVal Num As Decimal) As String
        Dim strNum As String = "", strword As String = "", sval As String = "", cval As String = ""
        strNum = Num
        ' With an odd digit count, the first digit stands alone. In "123" the "1" gets key 100000
        ' (Lakh) and the pair "23" gets key 1000 (Thousand).
        If Len(strNum) Mod 2 <> 0 Then
            cval = CDbl(Mid(strNum, 1, 1))
            If cval <> "0" Then
                strword = retWord(cval)
                cval = CDbl("1" & strReplicate("0", Len(strNum) - 1) & "000")
                strword = strword & " " & retWord(cval)
            End If
            strNum = Mid(strNum, 2)
        End If
        While (Len(strNum) <> 0)
            ' Each pair is read as a number, so "05" becomes 5, and a "00" pair adds nothing.
            sval = CDbl(Mid(strNum, 1, 2))
            If sval <> "0" Then
                strword = strword & " " & cWord3(sval)
                ' The key is a one followed by the remaining digit count plus three zeros. A key
                ' past Crore is not in the table, so its scale word is empty.
                sval = CDbl("1" & strReplicate("0", (Len(strNum) - 2)) & "000")
                strword = strword & " " & retWord(sval)
            End If
            strNum = Mid(strNum, 3)
        End While
        cWordG3 = strword
        cWordG3 = cWordG3
    End Function

    Public Function cWord3(ByVal Num As Decimal) As String
        Dim strNum As String = "", strword As String = "", cval As String = ""
        ' The sign is dropped, so a negative value reads like its positive.
        If Num < 0 Then Num = Num * -1
        strNum = Num
        If Len(strNum) = 3 Then
            cval = CDbl(Mid(strNum, 1, 1))
            strword = retWord(cval) & " Hundred"
            strNum = Mid(strNum, 2, Len(strNum))
        End If
        If Len(strNum) <= 2 Then
            ' Values up to 20 come straight from the table. Above that, tens and units are looked
            ' up apart, so "45" gives Forty Five and "40" gives Forty plus an empty word for zero.
            If strNum >= 0 And strNum <= 20 Then strword = strword & " " & retWord(CDbl(strNum)) Else strword = strword & " " & retWord(CDbl(Mid(strNum, 1, 1) & "0")) & " " & retWord(CDbl(Mid(strNum, 2, 1)))
        End If
        strNum = Num
        cWord3 = strword
        cWord3 = cWord3
    End Function
    Public Function retWord(ByVal Num As Decimal) As String
        ' The table is searched in order from the top, and a value with no row returns an empty
        ' string.
        Dim arrword(,) As Object, i As Integer
        retWord = ""
        ReDim arrword(31, 1)
        arrword(0, 0) = 0 : arrword(0, 1) = ""
        arrword(1, 0) = 1 : arrword(1, 1) = "One"
        arrword(2, 0) = 2 : arrword(2, 1) = "Two"
        arrword(3, 0) = 3 : arrword(3, 1) = "Three"
        arrword(4, 0) = 4 : arrword(4, 1) = "Four"
        arrword(5, 0) = 5 : arrword(5, 1) = "Five"
        arrword(6, 0) = 6 : arrword(6, 1) = "Six"
        arrword(7, 0) = 7 : arrword(7, 1) = "Seven"
        arrword(8, 0) = 8 : arrword(8, 1) = "Eight"
        arrword(9, 0) = 9 : arrword(9, 1) = "Nine"
        arrword(10, 0) = 10 : arrword(10, 1) = "Ten"
        arrword(11, 0) = 11 : arrword(11, 1) = "Eleven"
        arrword(12, 0) = 12 : arrword(12, 1) = "Twelve"
        arrword(13, 0) = 13 : arrword(13, 1) = "Thirteen"
        arrword(14, 0) = 14 : arrword(14, 1) = "Fourteen"
        arrword(15, 0) = 15 : arrword(15, 1) = "Fifteen"
        arrword(16, 0) = 16 : arrword(16, 1) = "Sixteen"
        arrword(17, 0) = 17 : arrword(17, 1) = "Seventeen"
        arrword(18, 0) = 18 : arrword(18, 1) = "Eighteen"
        arrword(19, 0) = 19 : arrword(19, 1) = "Nineteen"
        arrword(20, 0) = 20 : arrword(20, 1) = "Twenty"
        arrword(21, 0) = 30 : arrword(21, 1) = "Thirty"
        arrword(22, 0) = 40 : arrword(22, 1) = "Forty"
        arrword(23, 0) = 50 : arrword(23, 1) = "Fifty"
        arrword(24, 0) = 60 : arrword(24, 1) = "Sixty"
        arrword(25, 0) = 70 : arrword(25, 1) = "Seventy"
        arrword(26, 0) = 80 : arrword(26, 1) = "Eighty"
        arrword(27, 0) = 90 : arrword(27, 1) = "Ninety"
        arrword(28, 0) = 100 : arrword(28, 1) = "Hundred"
        arrword(29, 0) = 1000 : arrword(29, 1) = "Thousand"
        arrword(30, 0) = 100000 : arrword(30, 1) = "Lakh"
        arrword(31, 0) = 10000000 : arrword(31, 1) = "Crore"
        For i = 0 To UBound(arrword)
            If Num = arrword(i, 0) Then
                retWord = arrword(i, 1)
                Exit For
            End If
        Next
        retWord = retWord
    End Function
End Module
