''' <summary>
''' Reads and writes single fields of separator-delimited strings, with a comma as the separator
''' whenever none is passed. GetSplit finds the field at a zero-based index by stripping the leading
''' fields, then cutting at the next separator. SetSplit splits the string and rebuilds it field by
''' field, either replacing the field at the index or inserting the new value before it. The shorter
''' overloads only fill in the comma and replace-by-default arguments.
''' </summary>
Module StringExtensions

    <System.Runtime.CompilerServices.Extension()>
    Function GetSplit(ByVal fullString As String, ByVal valueIndex As Integer, ByVal seperator As String) As String
        ' Index 0 needs no stripping, because the field is the text before the first separator.
        If valueIndex = 0 Then Return fullString.Remove(fullString.IndexOf(seperator))
        ' Each pass drops one leading field and its separator, so "a,b,c" at index 1 becomes
        ' "b,c".
        For i = 0 To valueIndex - 1
            fullString = fullString.Remove(0, fullString.IndexOf(seperator) + 1)
        Next
        ' Cuts at the next separator, so "b,c" leaves "b"; Remove drops everything from that
        ' point, so the loop body runs only once.
        If fullString.Contains(seperator) = True Then
            Do
                fullString = fullString.Remove(fullString.IndexOf(seperator))
            Loop Until fullString.Contains(seperator) = False
        End If
        Return fullString
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Function GetSplit(ByVal fullString As String, ByVal valueIndex As Integer) As String
        Return fullString.GetSplit(valueIndex, ",")
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Function SetSplit(ByVal fullString As String, ByVal valueIndex As Integer, ByVal newValue As String, ByVal seperator As String, ByVal replace As Boolean) As String
        Dim splitters As String() = fullString.Split(seperator)
        fullString = ""
        For i = 0 To splitters.Count - 1
            ' With "a,b,c", index 1 and "x", replace True gives "a,x,c" and replace False gives
            ' "a,x,b,c". An index past the last field leaves the fields unchanged.
            If i = valueIndex Then
                If replace = True Then
                    fullString += newValue
                Else
                    fullString += newValue & seperator & splitters(i)
                End If
            Else
                fullString += splitters(i)
            End If
            ' Separators go only between fields, so no trailing separator is added.
            If i <> splitters.Count - 1 Then fullString += seperator
        Next
        Return fullString
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Function SetSplit(ByVal fullString As String, ByVal valueIndex As Integer, ByVal newValue As String, ByVal replace As Boolean) As String
        Return fullString.SetSplit(valueIndex, newValue, ",", replace)
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Function SetSplit(ByVal fullString As String, ByVal valueIndex As Integer, ByVal newValue As String, ByVal seperator As String) As String
        Return fullString.SetSplit(valueIndex, newValue, seperator, True)
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Function SetSplit(ByVal fullString As String, ByVal valueIndex As Integer, ByVal newValue As String) As String
        Return fullString.SetSplit(valueIndex, newValue, ",", True)
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Function ToInteger(ByVal bool As Boolean) As Integer
        ' Returns 1 or 0, matching the "1" values written to the settings file.
        If bool = True Then Return 1 Else Return 0
    End Function

End Module
