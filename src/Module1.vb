''' <summary>
''' Cuts leading or trailing characters with Mid, and returns the whole input when the requested
''' length is longer than it.
''' </summary>
Module Module1
    '取出左邊文字(exp 3304 取 33)
    Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String
        ' Whitespace-only input yields "" rather than its spaces.
        If Trim(InString) = "" Then
            Return ""
        Else
            If LeftLen > Len(InString) Then
                Return InString
            Else
                Return Mid(InString, 1, LeftLen)
            End If
        End If
    End Function
    '取出右邊文字(exp 3304 取 04)
    Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String
        If RightLen > Len(InString) Then
            Return InString
        Else
            ' Start is the length minus RightLen plus one, so "3304" with 2 starts at 3 and gives
            ' "04".
            Return Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If
    End Function
End Module
