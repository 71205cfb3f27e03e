''' <summary>
''' Exercises the sessions table adapter against a fresh database per test. AddSessions logs two
''' sessions, one through the typed Insert and one through InsertSession, which takes its values as
''' text. The tests check that the values read back typed, that two fields land in the table columns
''' Decoforce1 and TpsAttente1, that Update and Delete need every original to still hold, and that
''' saving a table fills in the new row's Id.
''' </summary>
Public Class SessionTests
    Inherits StandInTest

    Private Shared ReadOnly Monday As New Date(2026, 12, 14)
    Private ReadOnly sessions As New Fenririo_SessionsTableAdapter()

    '''<summary>Id 1: Alice on Monday at 08:30 for 1 h 15, logged through Insert; Id 2: Bob on Tuesday, logged through InsertSession.</summary>
    Private Sub AddSessions()
        sessions.Insert(Monday, New TimeSpan(8, 30, 0), New TimeSpan(1, 15, 0), "Alice", 2, False, 3, 1, "00:05")
        ' The date, hour and duration texts read back as a Date and TimeSpans, for example
        ' 00:45:30 as 45 min 30 s.
        sessions.InsertSession("2026-12-15", "09:00:00", "00:45:30", "Bob", 1, True, 2, 0, "00:10")
    End Sub

    <Fact>
    Public Sub InsertAndInsertSessionLogSessions()
        Assert.Equal(1, sessions.Insert(Monday, New TimeSpan(8, 30, 0), New TimeSpan(1, 15, 0), "Alice", 2, False, 3, 1, "00:05"))
        Assert.Equal(1, sessions.InsertSession("2026-12-15", "09:00:00", "00:45:30", "Bob", 1, True, 2, 0, "00:10"))
        Dim table As CaldarexDataSet.Fenririo_SessionsDataTable = sessions.GetData()
        Assert.Equal(New Object() {Monday, Monday.AddDays(1)}, Column(table, "Date"))
        Assert.Equal(New Object() {New TimeSpan(8, 30, 0), New TimeSpan(9, 0, 0)}, Column(table, "Heure"))
        Assert.Equal(New Object() {New TimeSpan(1, 15, 0), New TimeSpan(0, 45, 30)}, Column(table, "TempsUtilis"))
        Assert.Equal(New Object() {2, 1}, Column(table, "LicenceUtilis"))
    End Sub

    ''' <summary>
    ''' The same fields are read into columns with a 1 suffix, and the values stay in insertion
    ''' order.
    ''' </summary>
    <Fact>
    Public Sub FillPutsDecoforceAndTpsAttenteInTheirMappedColumns()
        AddSessions()
        Dim table As New CaldarexDataSet.Fenririo_SessionsDataTable()
        Assert.Equal(2, sessions.Fill(table))
        Assert.Equal(New Object() {False, True}, Column(table, "Decoforce1"))
        Assert.Equal(New Object() {"00:05", "00:10"}, Column(table, "TpsAttente1"))
        Assert.Equal(New Object() {"Alice", "Bob"}, Column(table, "User"))
        Assert.Equal(New Object() {3, 2}, Column(table, "ConnexionsSimultanees"))
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteOnlyWhileTheOriginalsHold()
        AddSessions()
        Dim eight As New TimeSpan(8, 30, 0), hour As New TimeSpan(1, 15, 0)
        ' Succeeds while the stored wait is 00:05 and sets it to 00:06, so the identical call next
        ' returns 0.
        Assert.Equal(1, sessions.Update(Monday, eight, hour, "Alice", 2, True, 3, 1, "00:06", 1, Monday, eight, hour, 2, False, 3, 1, "00:05", 1))
        Assert.Equal(0, sessions.Update(Monday, eight, hour, "Alice", 2, True, 3, 1, "00:07", 1, Monday, eight, hour, 2, False, 3, 1, "00:05", 1))
        Assert.Equal(1, sessions.Update(Monday, eight, hour, "Alice", 2, True, 3, 1, "00:07", 1, Monday, eight, hour, 2, True, 3, 1, "00:06"))
        ' The stored wait is now 00:07, so this delete matches no row.
        Assert.Equal(0, sessions.Delete(1, Monday, eight, hour, 2, True, 3, 1, "00:06"))
        Assert.Equal(1, sessions.Delete(2, Monday.AddDays(1), New TimeSpan(9, 0, 0), New TimeSpan(0, 45, 30), 1, True, 2, 0, "00:10"))
        Dim table As CaldarexDataSet.Fenririo_SessionsDataTable = sessions.GetData()
        Assert.Equal(New Object() {1}, Column(table, "Id"))
        Assert.Equal(New Object() {"00:07"}, Column(table, "TpsAttente1"))
    End Sub

    ''' <summary>
    ''' Update(table) returns 3 for one edit, one delete and one add, and writes the new Id back
    ''' into the added row: 3, because Id 2 is not reused after its delete.
    ''' </summary>
    <Fact>
    Public Sub UpdateOfATableWritesTheMappedColumnsBackAndGivesTheNewId()
        AddSessions()
        Dim table As CaldarexDataSet.Fenririo_SessionsDataTable = sessions.GetData()
        table.Rows(0)("Decoforce1") = True
        table.Rows(0)("TpsAttente1") = "00:20"
        table.Rows(1).Delete()
        Dim added As DataRow = table.Rows.Add(Nothing, Monday, New TimeSpan(14, 0, 0), Nothing, "Carl", 3, 1, 2, False, Nothing)
        Assert.Equal(3, sessions.Update(table))
        Assert.Equal(3, CInt(added("Id")))
        Dim saved As CaldarexDataSet.Fenririo_SessionsDataTable = sessions.GetData()
        Assert.Equal(New Object() {1, 3}, Column(saved, "Id"))
        Assert.Equal(New Object() {True, False}, Column(saved, "Decoforce1"))
        Assert.Equal(New Object() {"00:20", Nothing}, Column(saved, "TpsAttente1"))
    End Sub
End Class
