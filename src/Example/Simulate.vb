''' <summary>
''' Checks whether a value's text parses as a Double or a Boolean, and treats Nothing as not
''' numeric.
''' </summary>
Public Module Simulate
    Public Function IsNumeric(expression As Object) As Boolean
        If (expression Is Nothing) Then
            Return False
        End If

        Dim number As Double
        If (Double.TryParse(expression.ToString(), number)) Then
            Return True
        End If

        Dim booleanValue As Boolean
        ' So "True" or "false" also returns True.
        If (Boolean.TryParse(expression.ToString(), booleanValue)) Then
            Return True
        End If

        Return False
    End Function

End Module
