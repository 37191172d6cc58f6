' Stand-in for the maker's table of valid activation keys, which is not part of this code. It
' refuses every key: each call puts a fresh random value in every slot, one that nobody can know
' or type, so search_for_key always answers "DEMO".
Partial Public Class Activate_Keys

    Private Sub SetKeys()
        For i = 0 To UBound(arr_valid_key)
            arr_valid_key(i) = Guid.NewGuid().ToString()
        Next
    End Sub

End Class
