Imports Xunit

Public Class ActivateKeysTests

    <Fact>
    Public Sub Search_for_key_refuses_every_key()
        Dim keys As New EasyPrint.Activate_Keys()
        ' Any key typed by a user should be answered with "DEMO".
        Assert.Equal("DEMO", keys.search_for_key("ABCD-1234-EFGH", 7))
        Assert.Equal("DEMO", keys.search_for_key("", 0))
        ' An index past number_of_keys must throw IndexOutOfRangeException rather than answer
        ' "DEMO".
        Assert.Throws(Of IndexOutOfRangeException)(Function() keys.search_for_key("", keys.number_of_keys + 1))
    End Sub

End Class
