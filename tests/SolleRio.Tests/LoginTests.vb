''' <summary>
''' Checks the login table adapter of CaldarexDataSet, and the one of DataSet1, against the database
''' reached with the default setting. Each test relies on starting from an empty login table, so Ids
''' are handed out from 1 in insertion order. Most tests seed three accounts with AddAccounts, call
''' one adapter method, then compare returned counts, scalars or column values with known rows. The
''' optimistic Update and Delete overloads take the new values, then the originals that must still
''' match, so several tests first change a row and then expect 0 rows or a DBConcurrencyException.
''' xUnit makes a fresh instance, and so a fresh adapter, for each test, so setting ClearBeforeFill
''' in one test does not reach another.
''' </summary>
Public Class LoginTests
    Inherits StandInTest

    Private ReadOnly logins As New Fenririo_loginTableAdapter()

    '''<summary>Id 1: free and active; Id 2: in use by Bob, active, reserved as "Projet"; Id 3: free and inactive.</summary>
    Private Sub AddAccounts()
        ' Insert's arguments, as the asserts read them back, are Type, User, Mdp,
        ' StatutUtilisation, Active, Reserve and Collabutilsiation.
        logins.Insert(True, "compte1", "mdp1", False, True, Nothing, Nothing)
        logins.Insert(False, "compte2", "mdp2", True, True, "Projet", "Bob")
        ' The third account reuses the user name compte1, which Insert accepts;
        ' GetDataBy8("compte1") therefore finds two rows.
        logins.Insert(True, "compte1", "mdp3", False, False, Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub EveryAdapterReachesTheDatabaseWithTheDefaultSetting()
        ' An empty result from every adapter, with no exception, shows that each one reaches the
        ' database.
        Assert.Empty(logins.GetData().Rows)
        Assert.Empty(New DataSet1TableAdapters.Fenririo_loginTableAdapter().GetData().Rows)
        Assert.Empty(New Fenririo_UserTableAdapter().GetData().Rows)
        Assert.Empty(New Fenririo_SessionsTableAdapter().GetData().Rows)
        Assert.Empty(New Fenririo_ReservationTableAdapter().GetData().Rows)
        Assert.Empty(New Fenririo_Reservation1TableAdapter().GetData().Rows)
    End Sub

    <Fact>
    Public Sub FillListsAllAccounts()
        AddAccounts()
        Dim table As New CaldarexDataSet.Fenririo_loginDataTable()
        ' Fill returns the number of rows loaded.
        Assert.Equal(3, logins.Fill(table))
        Assert.Equal(New Object() {1, 2, 3}, Column(table, "Id"))
        Assert.Equal(New Object() {"mdp1", "mdp2", "mdp3"}, Column(table, "Mdp"))
        Assert.Equal(New Object() {Nothing, "Bob", Nothing}, Column(table, "Collabutilsiation"))
        Assert.Equal(New Object() {True, False, True}, Column(table, "Type"))
    End Sub

    <Fact>
    Public Sub ActiveAccountsComeFreeOnesFirst()
        ' compte0 takes Id 1, so AddAccounts yields Id 2 (free, active), Id 3 (in use, active) and
        ' Id 4 (free, inactive). The expected result is Ids 2, 1, 3 in some order among the in-use
        ' ones: statuses False, True, True, Id 2 first, and no inactive Id 4.
        logins.Insert(True, "compte0", "mdp0", True, True, Nothing, "Alice")
        AddAccounts()
        Dim table As CaldarexDataSet.Fenririo_loginDataTable = logins.GETDATAtrielicence()
        Assert.Equal(New Object() {False, True, True}, Column(table, "StatutUtilisation"))
        Assert.Equal(2, CInt(table.Rows(0)("Id")))
        Assert.DoesNotContain(4, Column(table, "Id"))
    End Sub

    <Fact>
    Public Sub AccountsOfOneUserComeByStatusThenNewestFirst()
        AddAccounts()
        ' Id 4 is compte1, in use. The expected order 3, 1, 4 puts the free Ids 3 and 1 before the
        ' in-use Id 4, and the higher Id first among equal statuses.
        logins.Insert(True, "compte1", "mdp4", True, True, Nothing, "Alice")
        Assert.Equal(New Object() {3, 1, 4}, Column(logins.GetDataBy8("compte1"), "Id"))
        Dim table As New CaldarexDataSet.Fenririo_loginDataTable()
        Assert.Equal(1, logins.FillBy1(table, "compte2"))
        Assert.Empty(logins.GetDataBy8("inconnu").Rows)
    End Sub

    <Fact>
    Public Sub InsertAddsAnAccount()
        Assert.Equal(1, logins.Insert(True, "compte9", New String("x"c, 5000), False, True, "Projet", Nothing))
        Dim row As DataRow = logins.GetData().Rows(0)
        Assert.Equal(New Object() {1, True, "compte9", 5000, False, True, "Projet"},
                     {row("Id"), row("Type"), row("User"), CStr(row("Mdp")).Length, row("StatutUtilisation"), row("Active"), row("Reserve")})
        Assert.True(row.IsNull("Collabutilsiation"))
        ' A 51-character User breaks the column's length limit, and the failure surfaces as
        ' SqlException.
        Assert.Throws(Of System.Data.SqlClient.SqlException)(Function() logins.Insert(True, New String("u"c, 51), "mdp", False, True, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub UpdateEditsAnAccountOnlyWhileItsOriginalsHold()
        AddAccounts()
        ' Fifteen arguments: seven new values, then the original Id and six original values that
        ' must all match, then the Id again. The call succeeds once. The second call then finds
        ' StatutUtilisation, Reserve and Collabutilsiation changed and returns 0.
        Assert.Equal(1, logins.Update(True, "compte2", "neuf", False, True, Nothing, Nothing, 2, False, "compte2", True, True, "Projet", "Bob", 2))
        Assert.Equal(0, logins.Update(True, "compte2", "encore", True, True, Nothing, "Eve", 2, False, "compte2", True, True, "Projet", "Bob", 2))
        ' This overload has no trailing Id. A Nothing original matches a NULL column, so the
        ' originals written by the first update let it through.
        Assert.Equal(1, logins.Update(False, "compte2b", "neuf", False, False, Nothing, Nothing, 2, True, "compte2", False, True, Nothing, Nothing))
        Dim row As DataRow = logins.GetData().Rows(1)
        Assert.Equal(New Object() {False, "compte2b", "neuf", False, False}, {row("Type"), row("User"), row("Mdp"), row("StatutUtilisation"), row("Active")})
        Assert.True(row.IsNull("Reserve"))
    End Sub

    <Fact>
    Public Sub UpdateAdminEditsTheAccountWithThatIdAlone()
        AddAccounts()
        ' UPDATEADMIN overwrites every field of the row with that Id, with no original check. An
        ' unknown Id gives 0, not an error.
        Assert.Equal(1, logins.UPDATEADMIN(False, "admin", "secret", True, False, "R", "Carl", 3))
        Assert.Equal(0, logins.UPDATEADMIN(False, "admin", "secret", True, False, "R", "Carl", 99))
        Dim table As CaldarexDataSet.Fenririo_loginDataTable = logins.GetData()
        Assert.Equal(New Object() {"compte1", "compte2", "admin"}, Column(table, "User"))
        Assert.Equal(New Object() {Nothing, "Bob", "Carl"}, Column(table, "Collabutilsiation"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesAnAccountOnlyWhileItsOriginalsHold()
        AddAccounts()
        ' The StatutUtilisation original is False but the row holds True, so nothing is deleted.
        Assert.Equal(0, logins.Delete(2, False, "compte2", False, True, "Projet", "Bob"))
        Assert.Equal(1, logins.Delete(2, False, "compte2", True, True, "Projet", "Bob"))
        Assert.Equal(1, logins.Delete(3, True, "compte1", False, False, Nothing, Nothing))
        Assert.Equal(New Object() {1}, Column(logins.GetData(), "Id"))
    End Sub

    <Fact>
    Public Sub UpdateOfATableInsertsEditsAndDeletes()
        AddAccounts()
        Dim table As CaldarexDataSet.Fenririo_loginDataTable = logins.GetData()
        table.Rows(0)("Mdp") = "change"
        table.Rows(2).Delete()
        ' Nothing for Id lets the database assign it. Id 3 is deleted earlier in the same Update
        ' but is not reused, so the new row gets 4.
        Dim added As DataRow = table.Rows.Add(Nothing, True, "compte4", "mdp4", False, True, Nothing, Nothing)
        ' 3 counts one edit, one delete and one insert.
        Assert.Equal(3, logins.Update(table))
        Assert.Equal(4, CInt(added("Id")))
        ' After a successful Update, the added row's changes are accepted.
        Assert.Equal(DataRowState.Unchanged, added.RowState)
        Dim saved As CaldarexDataSet.Fenririo_loginDataTable = logins.GetData()
        Assert.Equal(New Object() {1, 2, 4}, Column(saved, "Id"))
        Assert.Equal(New Object() {"change", "mdp2", "mdp4"}, Column(saved, "Mdp"))
    End Sub

    <Fact>
    Public Sub UpdateOfAStaleRowThrows()
        AddAccounts()
        Dim table As CaldarexDataSet.Fenririo_loginDataTable = logins.GetData()
        ' Changing StatutUtilisation and Collabutilsiation outside the table makes row 1's
        ' originals stale. Update then matches 0 rows and throws, and the password stays mdp1.
        logins.UPDATEStatut(True, "Alice", 1, 1)
        table.Rows(0)("Mdp") = "change"
        Assert.Throws(Of DBConcurrencyException)(Function() logins.Update(table))
        Assert.Equal("mdp1", CStr(logins.GetData().Rows(0)("Mdp")))
    End Sub

    <Fact>
    Public Sub UpdateOfADataSetOrOfRowsSavesThem()
        AddAccounts()
        Dim data As New CaldarexDataSet()
        logins.Fill(data.Fenririo_login)
        data.Fenririo_login.Rows(0)("Mdp") = "a"
        ' Only the one modified row is saved. The array overload below saves just the rows passed.
        Assert.Equal(1, logins.Update(data))
        data.Fenririo_login.Rows(1)("Mdp") = "b"
        data.Fenririo_login.Rows(2)("Mdp") = "c"
        Assert.Equal(2, logins.Update({data.Fenririo_login.Rows(1), data.Fenririo_login.Rows(2)}))
        Assert.Equal(New Object() {"a", "b", "c"}, Column(logins.GetData(), "Mdp"))
    End Sub

    <Fact>
    Public Sub CountsAccountsInUseAndInAll()
        AddAccounts()
        ' Only compte2 is in use. The total also counts the inactive Id 3.
        Assert.Equal(1, logins.CountUtilisees())
        Assert.Equal(3, logins.COUTTOTAL())
    End Sub

    <Fact>
    Public Sub UpdateStatutTakesAndReleasesAnAccount()
        AddAccounts()
        Assert.Equal(1, logins.UPDATEStatut(True, "Alice", 1, 1))
        Assert.Equal("Alice", logins.RECUPcollabBYIDlicence(1))
        Assert.Equal(2, logins.CountUtilisees())
        ' Releasing with Nothing clears Collabutilsiation to NULL, as the row check below shows.
        Assert.Equal(1, logins.UPDATEStatut(False, Nothing, 2, 2))
        Dim row As DataRow = logins.GetData().Rows(1)
        Assert.False(CBool(row("StatutUtilisation")))
        Assert.True(row.IsNull("Collabutilsiation"))
        ' An unknown Id changes no row and returns 0.
        Assert.Equal(0, logins.UPDATEStatut(True, "Alice", 99, 99))
    End Sub

    <Fact>
    Public Sub TellsWhoUsesAnAccountAndWhetherItIsActive()
        AddAccounts()
        Assert.Equal("Bob", logins.RECUPcollabBYIDlicence(2))
        Assert.Null(logins.RECUPcollabBYIDlicence(1))
        ' RECUPACTIVE gives the Active value of that Id, and Nothing when no row has it.
        Assert.Equal(True, logins.RECUPACTIVE(2))
        Assert.Equal(False, logins.RECUPACTIVE(3))
        Assert.Null(logins.RECUPACTIVE(99))
        Assert.Null(logins.RECUPcollabBYIDlicence(99))
    End Sub

    <Fact>
    Public Sub GetReserveFindsTheAccountReservedUnderAName()
        AddAccounts()
        Assert.Equal("compte2", logins.GETReserve("Projet"))
        Assert.Null(logins.GETReserve("Autre"))
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessToldNot()
        AddAccounts()
        Dim table As CaldarexDataSet.Fenririo_loginDataTable = logins.GetData()
        ' Because the table is cleared first, only Ids 1 and 2 remain of the three that GetData
        ' loaded.
        Assert.Equal(2, logins.FillBy(table))
        Assert.Equal(New Object() {1, 2}, Column(table, "Id"))
        logins.ClearBeforeFill = False
        ' With clearing off, Ids 1 and 2 are not repeated, because Fill merges rows with the same
        ' key; only Id 3 is added.
        logins.Fill(table)
        Assert.Equal(New Object() {1, 2, 3}, Column(table, "Id"))
    End Sub

    <Fact>
    Public Sub DataSet1ListsAddsEditsDeletesAndSavesTheSameAccounts()
        Dim accounts As New DataSet1TableAdapters.Fenririo_loginTableAdapter()
        Assert.Equal(1, accounts.Insert(True, "compte1", "mdp1", False, True, Nothing, Nothing))
        Assert.Equal(1, accounts.Insert(False, "compte2", "mdp2", False, True, Nothing, Nothing))
        ' DataSet1's adapter takes the same fourteen-argument form: new values, the original Id
        ' and the originals.
        Assert.Equal(1, accounts.Update(True, "compte1", "neuf", True, True, Nothing, "Bob", 1, True, "compte1", False, True, Nothing, Nothing))
        Assert.Equal(1, accounts.Delete(2, False, "compte2", False, True, Nothing, Nothing))
        Dim data As New DataSet1()
        Assert.Equal(1, accounts.Fill(data.Fenririo_login))
        data.Fenririo_login.Rows.Add(Nothing, False, "compte3", "mdp3", False, True, Nothing, Nothing)
        Assert.Equal(1, accounts.Update(data))
        Assert.Equal(New Object() {1, 3}, Column(accounts.GetData(), "Id"))
        ' The account written through DataSet1's adapter is read back through CaldarexDataSet's
        ' adapter, so both work on one table.
        Assert.Equal("Bob", logins.RECUPcollabBYIDlicence(1))
    End Sub
End Class
