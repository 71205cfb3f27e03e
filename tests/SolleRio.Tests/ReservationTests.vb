''' <summary>
''' Exercises two reservation table adapters that read and write the same reservation rows, in a
''' fresh database per test. AddReservations seeds three rows through both adapters, and each test
''' then reads, edits or deletes them through either adapter. Results are checked with the base
''' class's Column helper, which gives the values in row order. The tests cover typed and text
''' inserts, lookups by day, user and time, a single-row update, and updates and deletes that match
''' on every original value.
''' </summary>
Public Class ReservationTests
    Inherits StandInTest

    ''' <summary>
    ''' Midnight on 15 December 2026; times are built by adding hours, so Tuesday.AddHours(8) is
    ''' 08:00 that day.
    ''' </summary>
    Private Shared ReadOnly Tuesday As New Date(2026, 12, 15)
    Private Shared ReadOnly Wednesday As Date = Tuesday.AddDays(1)
    Private ReadOnly reservations As New Fenririo_ReservationTableAdapter()
    ''' <summary>
    ''' Points at the same rows as reservations, so each adapter can change rows the other inserted.
    ''' </summary>
    Private ReadOnly reservations1 As New Fenririo_Reservation1TableAdapter()

    '''<summary>compte1 on Wednesday 08:00 for Alice, status 0; compte2 on Wednesday 14:00 for Bob, status 1;
    '''compte1 on Tuesday 08:00 for Alice, status 1, archived.</summary>
    Private Sub AddReservations()
        ' InsertBase takes the dates as text, and this row reads back as Wednesday 08:00, like the
        ' typed inserts.
        reservations.InsertBase("2026-12-16 08:00:00", "2026-12-16 12:00:00", "2026-12-16", "Alice", "compte1", False, False)
        reservations.Insert(Wednesday.AddHours(14), Wednesday.AddHours(18), Wednesday, "Bob", "compte2", True, Tuesday.AddHours(9), New TimeSpan(4, 0, 0), False)
        ' Nothing for the booking time and the duration stores NULL, which Column returns as
        ' Nothing.
        reservations1.Insert(Tuesday.AddHours(8), Tuesday.AddHours(10), Tuesday, "Alice", "compte1", True, Nothing, Nothing, True)
    End Sub

    ''' <summary>
    ''' Rows come back in insertion order, so the InsertBase row is third; a second insert with the
    ''' same start and licence raises SqlException and leaves three rows.
    ''' </summary>
    <Fact>
    Public Sub InsertAndInsertBaseBookReservations()
        Assert.Equal(1, reservations.Insert(Wednesday.AddHours(14), Wednesday.AddHours(18), Wednesday, "Bob", "compte2", True, Tuesday.AddHours(9), New TimeSpan(4, 0, 0), False))
        Assert.Equal(1, reservations1.Insert(Tuesday.AddHours(8), Nothing, Tuesday, "Alice", "compte1", True, Nothing, Nothing, True))
        Assert.Equal(1, reservations.InsertBase("2026-12-16 08:00:00", "2026-12-16 12:00:00", "2026-12-16", "Alice", "compte1", False, False))
        Dim table As CaldarexDataSet.Fenririo_ReservationDataTable = reservations.GetData()
        Assert.Equal(New Object() {Wednesday.AddHours(14), Tuesday.AddHours(8), Wednesday.AddHours(8)}, Column(table, "DateDebut"))
        Assert.Equal(New Object() {Wednesday, Tuesday, Wednesday}, Column(table, "Date"))
        Assert.Equal(New Object() {Tuesday.AddHours(9), Nothing, Nothing}, Column(table, "DateReservation "))
        Assert.Equal(New Object() {New TimeSpan(4, 0, 0), Nothing, Nothing}, Column(table, "TempsUtilisation"))
        Assert.Throws(Of System.Data.SqlClient.SqlException)(Function() reservations1.Insert(Tuesday.AddHours(8), Nothing, Tuesday, "Bob", "compte1", False, Nothing, Nothing, False))
        Assert.Equal(3, reservations1.GetData().Rows.Count)
    End Sub

    ''' <summary>
    ''' Both full listings include the archived Tuesday row, so neither Fill filters on Archive.
    ''' </summary>
    <Fact>
    Public Sub BothAdaptersListReservations()
        AddReservations()
        Dim table As New CaldarexDataSet.Fenririo_Reservation1DataTable()
        Assert.Equal(3, reservations1.Fill(table))
        Assert.Equal(New Object() {"compte1", "compte2", "compte1"}, Column(table, "Licence"))
        Assert.Equal(New Object() {False, True, True}, Column(table, "StatutReservation"))
        Assert.Equal(New Object() {False, False, True}, Column(table, "Archive"))
        Dim data As New CaldarexDataSet()
        Assert.Equal(3, reservations.Fill(data.Fenririo_Reservation))
        Assert.Equal(New Object() {"Alice", "Bob", "Alice"}, Column(data.Fenririo_Reservation, "User"))
    End Sub

    ''' <summary>
    ''' GetDataByDateJour takes the status and then the day. Carl's row, dated with an offset
    ''' string, still counts for 16 December. FillBy with True returns the archived Tuesday row, so
    ''' the day lookup keeps archived rows.
    ''' </summary>
    <Fact>
    Public Sub ReservationsOfADayWithAStatus()
        AddReservations()
        reservations.InsertBase("2026-12-16 23:30:00", Nothing, "2026-12-16 23:30:00 -05:00", "Carl", "compte3", False, False)
        Assert.Equal(New Object() {"compte1", "compte3"}, Column(reservations1.GetDataByDateJour(False, "2026-12-16"), "Licence"))
        Assert.Equal(New Object() {"compte2"}, Column(reservations1.GetDataByDateJour(True, "2026-12-16"), "Licence"))
        Assert.Empty(reservations1.GetDataByDateJour(False, "2026-12-15").Rows)
        Dim table As New CaldarexDataSet.Fenririo_Reservation1DataTable()
        Assert.Equal(1, reservations1.FillBy(table, True, "2026-12-15"))
        Assert.Equal(Tuesday.AddHours(8), CDate(table.Rows(0)("DateDebut")))
    End Sub

    ''' <summary>
    ''' Alice has two rows, but only the unarchived Wednesday one is returned; an unknown user gives
    ''' an empty table.
    ''' </summary>
    <Fact>
    Public Sub ReservationsOfAUserLeaveOutTheArchivedOnes()
        AddReservations()
        Assert.Equal(New Object() {Wednesday.AddHours(8)}, Column(reservations1.GetDataByUser("Alice"), "DateDebut"))
        Dim table As New CaldarexDataSet.Fenririo_Reservation1DataTable()
        Assert.Equal(1, reservations1.FillBy1(table, "Bob"))
        Assert.Empty(reservations1.GetDataByUser("Personne").Rows)
    End Sub

    ''' <summary>
    ''' Only rows with status True match, so Alice's Wednesday 08:00 row is never found. Once the
    ''' Tuesday row is deleted, 13:59 finds nothing and 14:00 finds compte2, so a start equal to the
    ''' given time counts.
    ''' </summary>
    <Fact>
    Public Sub RechercheReservationFindsALicenceReservedAndStartedByThen()
        AddReservations()
        Assert.Equal(Of Object)("compte1", reservations1.RechercheReservation("2026-12-15 09:00:00"))
        Assert.Null(reservations1.RechercheReservation("2026-12-15 07:59:00"))
        reservations1.Delete(Tuesday.AddHours(8), Tuesday.AddHours(10), Tuesday, "compte1", True, Nothing, Nothing, True)
        Assert.Null(reservations1.RechercheReservation("2026-12-16 13:59:00"))
        Assert.Equal(Of Object)("compte2", reservations1.RechercheReservation("2026-12-16 14:00:00"))
        Assert.Throws(Of ArgumentNullException)(Function() reservations1.RechercheReservation(Nothing))
    End Sub

    ''' <summary>
    ''' The licence and start texts pick the row: compte1 at Wednesday 08:00 matches Alice's row,
    ''' while compte9 matches none and changes nothing.
    ''' </summary>
    <Fact>
    Public Sub UpdateReservationAssignsTheOneReservationToAUser()
        AddReservations()
        Assert.Equal(1, reservations.UPDATEReservation("Bob", True, "2026-12-15 10:00:00", "2026-12-16 08:00:00", "compte1", "2026-12-16 08:00:00"))
        Assert.Equal(0, reservations.UPDATEReservation("Bob", True, "2026-12-15 10:00:00", "2026-12-16 08:00:00", "compte9", "2026-12-16 08:00:00"))
        Dim table As CaldarexDataSet.Fenririo_ReservationDataTable = reservations.GetData()
        Assert.Equal(New Object() {"Bob", "Bob", "Alice"}, Column(table, "User"))
        Assert.Equal(New Object() {True, True, True}, Column(table, "StatutReservation"))
        Assert.Equal(New Object() {Tuesday.AddHours(10), Tuesday.AddHours(9), Nothing}, Column(table, "DateReservation "))
    End Sub

    <Fact>
    Public Sub BothAdaptersUpdateAndDeleteOnlyWhileTheOriginalsHold()
        AddReservations()
        Dim start As Date = Wednesday.AddHours(14), finish As Date = Wednesday.AddHours(18), booked As Date = Tuesday.AddHours(9), hours As New TimeSpan(4, 0, 0)
        Assert.Equal(1, reservations.Update(start, finish, Wednesday, "Carl", "compte2", True, booked, hours, False, start, finish, Wednesday, "compte2", True, booked, hours, False))
        ' The original status False no longer holds, so no row is written.
        Assert.Equal(0, reservations1.Update(start, finish, Wednesday, "Dora", "compte2", True, booked, hours, False, start, finish, Wednesday, "compte2", False, booked, hours, False))
        ' This shorter overload keeps the start and the licence and changes the other columns.
        Assert.Equal(1, reservations1.Update(finish, Wednesday, "Dora", False, booked, hours, True, start, finish, Wednesday, "compte2", True, booked, hours, False))
        ' Sets the booking time and the duration to NULL, so later originals must pass Nothing for
        ' them.
        Assert.Equal(1, reservations.Update(finish, Wednesday, "Eve", False, Nothing, Nothing, True, start, finish, Wednesday, "compte2", False, booked, hours, True))
        Assert.Equal(0, reservations.Delete(start, finish, Wednesday, "compte2", False, booked, hours, True))
        Assert.Equal(1, reservations1.Delete(start, finish, Wednesday, "compte2", False, Nothing, Nothing, True))
        Assert.Equal(1, reservations.Delete(Tuesday.AddHours(8), Tuesday.AddHours(10), Tuesday, "compte1", True, Nothing, Nothing, True))
        Assert.Equal(New Object() {"Alice"}, Column(reservations.GetData(), "User"))
    End Sub

    ''' <summary>
    ''' Update(table) writes each added, changed or deleted row and returns their count: 3 for one
    ''' edit, one delete and one add.
    ''' </summary>
    <Fact>
    Public Sub UpdateOfEachAdaptersTableInsertsEditsAndDeletes()
        AddReservations()
        Dim table As CaldarexDataSet.Fenririo_ReservationDataTable = reservations.GetData()
        table.Rows(0)("User") = "Carl"
        table.Rows(1).Delete()
        table.Rows.Add(Tuesday.AddHours(15), Nothing, Tuesday, "Dora", "compte3", False, Nothing, Nothing, False)
        Assert.Equal(3, reservations.Update(table))
        Dim table1 As CaldarexDataSet.Fenririo_Reservation1DataTable = reservations1.GetData()
        Assert.Equal(New Object() {"Carl", "Alice", "Dora"}, Column(table1, "User"))
        table1.Rows(2)("Archive") = True
        table1.Rows(0).Delete()
        table1.Rows.Add(Tuesday.AddHours(16), Nothing, Tuesday, "Eve", "compte3", True, Nothing, Nothing, False)
        Assert.Equal(3, reservations1.Update(table1))
        Dim saved As CaldarexDataSet.Fenririo_ReservationDataTable = reservations.GetData()
        Assert.Equal(New Object() {"Alice", "Dora", "Eve"}, Column(saved, "User"))
        Assert.Equal(New Object() {True, True, False}, Column(saved, "Archive"))
    End Sub
End Class
