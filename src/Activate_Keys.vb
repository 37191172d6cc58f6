' Fills a key table through SetKeys, then compares the given key with the entry at the given
' index, returning "Not_DEMO" on a match, else "DEMO".
Imports System.Management

Partial Public Class Activate_Keys
    Inherits Object

    Public number_of_keys As Integer = 100000
    Private arr_valid_key(0 To number_of_keys) As String
    Public Function search_for_key(key As String, RandomNumber As Integer) As String
        SetKeys()
        ' An index outside 0 to number_of_keys throws IndexOutOfRangeException instead of
        ' returning "DEMO".
        If arr_valid_key(RandomNumber) = key Then
            search_for_key = "Not_DEMO"
        Else
            search_for_key = "DEMO"
        End If
    End Function

End Class
