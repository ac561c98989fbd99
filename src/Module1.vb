''' <summary>
''' Provides VB-runtime helpers that cut a fixed number of characters from either end of a string,
''' returning the whole string when the count exceeds its length.
''' </summary>
Public Module Module1
    Public Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String

        ' Blank or whitespace-only input yields an empty string.
        If Trim(InString) = "" Then
            ''// 空字符串
            Return ""
        ElseIf LeftLen > Len(InString) Then
            ''// 求左边字符串长度大于实际字符串总长度就返回实际字符串
            Return InString
        Else
            Return Mid(InString, 1, LeftLen)
        End If
    End Function
    '函数：取得字符串右边字符串，如：StrRight("jpg.abc",3) = "abc"
    Public Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String

        If RightLen > Len(InString) Then
            ''// 求右边字符串长度大于实际字符串总长度就返回实际字符串
            Return InString
        End If

        ' For "jpg.abc" and 3, the start is 7 - 3 + 1 = 5, giving "abc".
        Return Mid(InString, Len(InString) - RightLen + 1, RightLen)
    End Function
End Module
