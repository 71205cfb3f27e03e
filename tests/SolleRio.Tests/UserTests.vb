''' <summary>
''' Exercises the collaborator table adapter against a fresh database per test. AddUsers registers
''' three collaborators, two through InsertBase, which sets only the connection flag and the name,
''' and one through the full Insert. The tests check listing, updates and deletes that match on
''' every original value, an update by Id, and the single-value lookups by name for admin,
''' connection and priority.
''' </summary>
Public Class UserTests
    Inherits StandInTest

    ''' <summary>
    ''' The 250 ms part is kept by the database, so an original one second later no longer matches
    ''' this value.
    ''' </summary>
    Private Shared ReadOnly Monday As New Date(2026, 12, 14, 8, 30, 15, 250)
    Private ReadOnly users As New Fenririo_UserTableAdapter()

    '''<summary>Id 1: Alice, connected; Id 2: Bob; Id 3: Carl, admin and prioritaire, last seen on Monday.</summary>
    Private Sub AddUsers()
        ' InsertBase leaves Cabinet and DerniereCo NULL and Admin and Prioritaire False.
        users.InsertBase(True, "Alice")
        users.InsertBase(False, "Bob")
        users.Insert(False, "Carl", "Cabinet A", Monday, True, True)
    End Sub

    <Fact>
    Public Sub FillListsCollaborators()
        AddUsers()
        Dim table As New CaldarexDataSet.Fenririo_UserDataTable()
        Assert.Equal(3, users.Fill(table))
        Assert.Equal(New Object() {"Alice", "Bob", "Carl"}, Column(table, "Collab"))
        Assert.Equal(New Object() {True, False, False}, Column(table, "Connecte"))
        Assert.Equal(New Object() {Nothing, Nothing, Monday}, Column(table, "DerniereCo"))
    End Sub

    ''' <summary>
    ''' Interrogation reads the connection flag by name, True just after Alice is registered as
    ''' connected.
    ''' </summary>
    <Fact>
    Public Sub InsertRegistersACollaboratorAndInsertBaseLeavesTheDefaults()
        Assert.Equal(1, users.Insert(False, "Carl", "Cabinet A", Monday, True, True))
        Assert.Equal(1, users.InsertBase(True, "Alice"))
        Assert.True(users.Interrogation("Alice"))
        Dim table As CaldarexDataSet.Fenririo_UserDataTable = users.GetData()
        Assert.Equal(New Object() {"Cabinet A", Nothing}, Column(table, "Cabinet"))
        Assert.Equal(New Object() {True, False}, Column(table, "Admin"))
        Assert.Equal(New Object() {True, False}, Column(table, "Prioritaire"))
    End Sub

    <Fact>
    Public Sub UpdateEditsACollaboratorOnlyWhileItsOriginalsHold()
        AddUsers()
        Assert.Equal(1, users.Update(True, "Carl", "Cabinet B", Monday.AddDays(1), False, True, 3, False, "Carl", "Cabinet A", Monday, True, True, 3))
        ' The originals still describe Carl before the first update, so this returns 0 and the
        ' values stay as set.
        Assert.Equal(0, users.Update(True, "Carl", "Cabinet C", Nothing, False, False, 3, False, "Carl", "Cabinet A", Monday, True, True, 3))
        Assert.Equal(1, users.Update(False, "Carla", "Cabinet B", Nothing, False, False, 3, True, "Carl", "Cabinet B", Monday.AddDays(1), False, True))
        Dim row As DataRow = users.GetData().Rows(2)
        Assert.Equal(New Object() {False, "Carla", "Cabinet B", False, False}, {row("Connecte"), row("Collab"), row("Cabinet"), row("Admin"), row("Prioritaire")})
        Assert.True(row.IsNull("DerniereCo"))
    End Sub

    <Fact>
    Public Sub UpdateUserEditsTheCollaboratorWithThatId()
        AddUsers()
        ' Bob's row, Id 2, gets the new name, cabinet and admin flag; Id 99 matches no row and
        ' returns 0.
        Assert.Equal(1, users.UPDATEUser(True, "Bobby", "Cabinet B", True, False, 2, 2))
        Dim table As CaldarexDataSet.Fenririo_UserDataTable = users.GetData()
        Assert.Equal(New Object() {"Alice", "Bobby", "Carl"}, Column(table, "Collab"))
        Assert.Equal(New Object() {False, True, True}, Column(table, "Admin"))
        Assert.Equal(0, users.UPDATEUser(True, "Personne", Nothing, False, False, 99, 99))
    End Sub

    <Fact>
    Public Sub DeleteRemovesACollaboratorOnlyWhileItsOriginalsHold()
        AddUsers()
        ' DerniereCo differs by one second, so nothing is removed; the next call passes the exact
        ' value.
        Assert.Equal(0, users.Delete(3, False, "Carl", "Cabinet A", Monday.AddSeconds(1), True, True))
        Assert.Equal(1, users.Delete(3, False, "Carl", "Cabinet A", Monday, True, True))
        ' Nothing matches Bob's NULL cabinet and date.
        Assert.Equal(1, users.Delete(2, False, "Bob", Nothing, Nothing, False, False))
        Assert.Equal(New Object() {"Alice"}, Column(users.GetData(), "Collab"))
    End Sub

    <Fact>
    Public Sub UpdateOfATableInsertsEditsAndDeletes()
        AddUsers()
        Dim table As CaldarexDataSet.Fenririo_UserDataTable = users.GetData()
        table.Rows(0)("Cabinet") = "Cabinet B"
        table.Rows(1).Delete()
        Dim added As DataRow = table.Rows.Add(Nothing, False, "Dora", Nothing, Monday, False, True)
        Assert.Equal(3, users.Update(table))
        ' The new row gets Id 4 after the three seeded Ids, although Bob's row was deleted.
        Assert.Equal(4, CInt(added("Id")))
        Dim saved As CaldarexDataSet.Fenririo_UserDataTable = users.GetData()
        Assert.Equal(New Object() {"Alice", "Carl", "Dora"}, Column(saved, "Collab"))
        Assert.Equal(New Object() {"Cabinet B", "Cabinet A", Nothing}, Column(saved, "Cabinet"))
        Dim data As New CaldarexDataSet()
        ' A row with no connection status is refused by the database, and Update(data) raises
        ' SqlException.
        data.Fenririo_User.Rows.Add(Nothing, Nothing, "Sans statut", Nothing, Nothing, False, False)
        Assert.Throws(Of System.Data.SqlClient.SqlException)(Function() users.Update(data))
    End Sub

    <Fact>
    Public Sub TellsWhetherACollaboratorIsAdminConnectedAndPrioritaire()
        AddUsers()
        Assert.Equal(True, users.Adminrequete("Carl"))
        Assert.Equal(False, users.Adminrequete("Alice"))
        Assert.Equal(True, users.Interrogation("Alice"))
        Assert.Equal(False, users.Interrogation("Carl"))
        Assert.Equal(Of Object)(True, users.CollabPrio("Carl"))
        Assert.Equal(Of Object)(False, users.CollabPrio("Bob"))
        ' Each lookup returns Nothing for an unknown name rather than False.
        Assert.Null(users.Adminrequete("Personne"))
        Assert.Null(users.Interrogation("Personne"))
        Assert.Null(users.CollabPrio("Personne"))
        ' The lookup by "émile" still finds this name, stored with a capital and a trailing space.
        users.InsertBase(True, "Émile ")
        Assert.Equal(True, users.Interrogation("émile"))
    End Sub

    <Fact>
    Public Sub UpdateStatutMarksACollaboratorConnectedWithTheTime()
        AddUsers()
        ' Sets the connection flag and DerniereCo by name; an unknown name updates no row and
        ' returns 0.
        Assert.Equal(1, users.UPDATEStatut(True, Monday, "Bob"))
        Assert.True(users.Interrogation("Bob"))
        Assert.Equal(Monday, CDate(users.GetData().Rows(1)("DerniereCo")))
        Assert.Equal(1, users.UPDATEStatut(False, Nothing, "Alice"))
        Assert.False(users.Interrogation("Alice"))
        Assert.Equal(0, users.UPDATEStatut(True, Monday, "Personne"))
    End Sub
End Class
