' One ordinary day of the licence pool, done through SolleRio's adapters with the default setting
' (SQL Server's stand-in on this machine: start it first, see the README).
Module Program

    Sub Main()
        ' The fixed yyyy-MM-dd form also builds the reservation start and end strings and the
        ' search bound further down.
        Dim today As String = Date.Today.ToString("yyyy-MM-dd"), tomorrow As String = Date.Today.AddDays(1).ToString("yyyy-MM-dd")

        Dim users As New Fenririo_UserTableAdapter()
        Console.WriteLine($"Alice registered: {users.InsertBase(False, "Alice")}, Bob registered: {users.InsertBase(False, "Bob")}")
        Console.WriteLine($"Alice connected: {users.UPDATEStatut(True, Date.Now, "Alice")}")

        Dim logins As New Fenririo_loginTableAdapter()
        ' Insert's arguments are Type, User, Mdp, StatutUtilisation, Active, Reserve and
        ' Collabutilsiation. All three accounts start free, and compte3 alone is inactive.
        Console.WriteLine($"Accounts added: {logins.Insert(True, "compte1", "mdp1", False, True, Nothing, Nothing)}, " &
                          $"{logins.Insert(True, "compte2", "mdp2", False, True, Nothing, Nothing)}, " &
                          $"{logins.Insert(False, "compte3", "mdp3", False, False, Nothing, Nothing)} (inactive)")
        ' As the login tests check, GETDATAtrielicence leaves out inactive accounts and lists free
        ' ones first. On a fresh database it gives compte1 and compte2.
        Dim active As CaldarexDataSet.Fenririo_loginDataTable = logins.GETDATAtrielicence()
        For Each account As DataRow In active.Rows
            Console.WriteLine($"Active account {account("Id")} {account("User")}, in use: {account("StatutUtilisation")}")
        Next

        ' Rows(0) is therefore a free account. It throws if no active account exists.
        Dim free As Integer = CInt(active.Rows(0)("Id"))
        Console.WriteLine($"Account {free} taken for Alice: {logins.UPDATEStatut(True, "Alice", free, free)}")
        ' On a fresh database this prints Alice and 1 of 3, since COUTTOTAL counts the inactive
        ' compte3 as well.
        Console.WriteLine($"Account {free} is used by {logins.RECUPcollabBYIDlicence(free)}; in use: {logins.CountUtilisees()} of {logins.COUTTOTAL()}")

        Dim sessions As New Fenririo_SessionsTableAdapter()
        Console.WriteLine($"Session logged: {sessions.InsertSession(today, Date.Now.ToString("HH:mm:ss"), "00:00:00", "Alice", free, False, 1, 1, "00:00")}")

        Dim reservations As New Fenririo_ReservationTableAdapter()
        ' Start and end are sent as text, with the date and the time of day.
        Console.WriteLine($"Reservation for tomorrow booked: {reservations.InsertBase(tomorrow & " 08:00:00", tomorrow & " 12:00:00", tomorrow, "Bob", "compte2", True, False)}")
        Dim reservations1 As New Fenririo_Reservation1TableAdapter()
        For Each day As String In {today, tomorrow}
            Dim onDay As CaldarexDataSet.Fenririo_Reservation1DataTable = reservations1.GetDataByDateJour(True, day)
            Console.WriteLine($"Reservations on {day}: {onDay.Rows.Count}")
            For Each reservation As DataRow In onDay.Rows
                ' The :HH:mm format takes effect only when the column comes back as a Date; a
                ' string value prints as stored.
                Console.WriteLine($"  {reservation("Licence")} for {reservation("User")}, {reservation("DateDebut"):HH:mm} to {reservation("DateFin"):HH:mm}")
            Next
        Next
        Console.WriteLine($"Licence reserved up to tomorrow: {reservations1.RechercheReservation(tomorrow & " 23:59:59")}")
    End Sub
End Module
