'''<summary>
'''The typed DataSet of the CaldarexDataSetTableAdapters: one table a TableAdapter, named and typed as they map it.
'''</summary>
Partial Public Class CaldarexDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "CaldarexDataSet"
        Me.Tables.Add(New Fenririo_loginDataTable())
        Me.Tables.Add(New Fenririo_SessionsDataTable())
        Me.Tables.Add(New Fenririo_UserDataTable())
        Me.Tables.Add(New Fenririo_ReservationDataTable())
        Me.Tables.Add(New Fenririo_Reservation1DataTable())
    End Sub

    Public ReadOnly Property Fenririo_login() As Fenririo_loginDataTable
        Get
            Return CType(Me.Tables("Fenririo_login"), Fenririo_loginDataTable)
        End Get
    End Property

    Public ReadOnly Property Fenririo_Sessions() As Fenririo_SessionsDataTable
        Get
            Return CType(Me.Tables("Fenririo_Sessions"), Fenririo_SessionsDataTable)
        End Get
    End Property

    Public ReadOnly Property Fenririo_User() As Fenririo_UserDataTable
        Get
            Return CType(Me.Tables("Fenririo_User"), Fenririo_UserDataTable)
        End Get
    End Property

    Public ReadOnly Property Fenririo_Reservation() As Fenririo_ReservationDataTable
        Get
            Return CType(Me.Tables("Fenririo_Reservation"), Fenririo_ReservationDataTable)
        End Get
    End Property

    Public ReadOnly Property Fenririo_Reservation1() As Fenririo_Reservation1DataTable
        Get
            Return CType(Me.Tables("Fenririo_Reservation1"), Fenririo_Reservation1DataTable)
        End Get
    End Property

    '''<summary>Adds the columns given as name, type, name, type…</summary>
    Private Shared Sub AddColumns(table As Global.System.Data.DataTable, ParamArray namesAndTypes() As Object)
        For i As Integer = 0 To namesAndTypes.Length - 1 Step 2
            table.Columns.Add(CType(namesAndTypes(i), String), CType(namesAndTypes(i + 1), Global.System.Type))
        Next
    End Sub

    '''<summary>Adds the identity column Id as the primary key; new rows count down from -1 until the database gives them their Id.</summary>
    Private Shared Sub AddIdentity(table As Global.System.Data.DataTable)
        Dim id As Global.System.Data.DataColumn = table.Columns.Add("Id", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        table.PrimaryKey = New Global.System.Data.DataColumn() {id}
    End Sub

    Public Class Fenririo_loginDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Fenririo_login")
            AddIdentity(Me)
            AddColumns(Me, "Type", GetType(Boolean), "User", GetType(String), "Mdp", GetType(String), "StatutUtilisation", GetType(Boolean),
                       "Active", GetType(Boolean), "Reserve", GetType(String), "Collabutilsiation", GetType(String))
        End Sub
    End Class

    Public Class Fenririo_SessionsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Fenririo_Sessions")
            AddIdentity(Me)
            AddColumns(Me, "Date", GetType(Date), "Heure", GetType(Global.System.TimeSpan), "TempsUtilis", GetType(Global.System.TimeSpan),
                       "User", GetType(String), "LicenceUtilis", GetType(Integer), "ConnexionsSimultanees", GetType(Integer),
                       "NblicencesLibres", GetType(Integer), "Decoforce1", GetType(Boolean), "TpsAttente1", GetType(String))
        End Sub
    End Class

    Public Class Fenririo_UserDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Fenririo_User")
            AddIdentity(Me)
            AddColumns(Me, "Connecte", GetType(Boolean), "Collab", GetType(String), "Cabinet", GetType(String), "DerniereCo", GetType(Date),
                       "Admin", GetType(Boolean), "Prioritaire", GetType(Boolean))
        End Sub
    End Class

    Public Class Fenririo_ReservationDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Fenririo_Reservation")
            AddColumns(Me, "DateDebut", GetType(Date), "DateFin", GetType(Date), "Date", GetType(Date), "User", GetType(String),
                       "Licence", GetType(String), "StatutReservation", GetType(Boolean), "DateReservation ", GetType(Date),
                       "TempsUtilisation", GetType(Global.System.TimeSpan), "Archive", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("DateDebut"), Me.Columns("Licence")}
        End Sub
    End Class

    '''<summary>The same table of reservations, under the name that Fenririo_Reservation1TableAdapter maps it to.</summary>
    Public Class Fenririo_Reservation1DataTable
        Inherits Fenririo_ReservationDataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Fenririo_Reservation1"
        End Sub
    End Class
End Class

'''<summary>The DataSet of DataSet1TableAdapters: its adapter maps the same Fenririo_login table.</summary>
Public Class DataSet1
    Inherits CaldarexDataSet
End Class
