''' <summary>
''' Text typed into the search boxes, made ready for a LIKE filter of a binding source.
''' </summary>
Module Filtre

    ''' <summary>
    ''' Doubles apostrophes, so a typed quote does not end the filter's string literal, and
    ''' brackets [, ], * and %, so they match themselves: "[2]" becomes "[[]2[]]".
    ''' </summary>
    Function LikeKacis(ByVal s As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In s
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function
End Module
