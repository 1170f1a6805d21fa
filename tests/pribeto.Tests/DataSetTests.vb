''' <summary>
''' Checks three typed data tables. Each table's Find method returns the row for a key and Nothing
''' for an unknown key. Adding a second row with an existing key throws ConstraintException, so each
''' key carries a unique constraint. For proxies the key is the address and port pair, so two rows
''' may share an address if their ports differ.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub PeopleAreFoundByUsernameAndKeptUnique()
        Dim people = New dstPeople().People
        people.AddPeopleRow(True, "ann", "Ann Lee", "Austin", "", "", 1, 2, "7", "t")
        Assert.Equal("Ann Lee", people.FindByUsername("ann").Name)
        Assert.Null(people.FindByUsername("bob"))
        Assert.Throws(Of ConstraintException)(Sub() people.AddPeopleRow(False, "ann", "Other", "", "", "", 0, 0, "8", ""))
    End Sub

    <Fact>
    Public Sub ProxiesAreFoundByAddressAndPortAndKeptUnique()
        Dim proxies = New dstHttpProxies().HTTPProxies
        proxies.AddHTTPProxiesRow(True, "127.0.0.1", 8080, "u", "p")
        proxies.AddHTTPProxiesRow(True, "127.0.0.1", 8081, "v", "q")
        Assert.Equal("v", proxies.FindByIPPort("127.0.0.1", 8081).Username)
        Assert.Throws(Of ConstraintException)(Sub() proxies.AddHTTPProxiesRow(False, "127.0.0.1", 8080, "", ""))
    End Sub

    <Fact>
    Public Sub AnswersUsersAreFoundByIdAndKeptUnique()
        Dim users = New dstYahooAnswersUsers().YahooAnswersUsers
        users.AddYahooAnswersUsersRow(True, "ann", "Why?", "q1")
        Assert.Equal("ann", users.FindById("q1").Username)
        Assert.Throws(Of ConstraintException)(Sub() users.AddYahooAnswersUsersRow(False, "bob", "How?", "q1"))
    End Sub
End Class
