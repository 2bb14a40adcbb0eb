' Maps the dbo.OBEDY table as a LINQ to SQL entity keyed by NAZEV, and also manages a SQL Server
' login and database user that carry the NAZEV value as their name. CreateUserDB builds the login
' and a db_owner user. SetUserDBStatus drops the user and recreates it when ISENABLED has changed,
' and RemoveUserDB removes role membership, database access and the login after the user confirms.
' The ISENABLED setter raises the private flag that SetUserDBStatus reads, so the property change
' and that call must be made on the same instance. Each column setter raises PropertyChanging
' before storing and PropertyChanged after, which is how the change tracker sees edits. The child
' sets and the PRACOVNIK reference keep both sides of their associations in step.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType([PELVALIX].Metadata.OBEDY))>
<[Table](Name:="dbo.OBEDY")>
Partial Public Class OBEDY
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Set by OnISENABLEDChanged whenever the ISENABLED setter really changes the value, and
    ''' SetUserDBStatus skips all database work while it is False. OnCreated moves ISENABLED from
    ''' its default False to True, so the flag is already True on each instance right after
    ''' construction.
    ''' </summary>
    Private isEnabledPriznakZmena As Boolean = False

    ''' <summary>
    ''' Backing fields named in each Column attribute's Storage, so LINQ to SQL reads and writes
    ''' them directly when materialising rows, bypassing the setters and their notifications.
    ''' </summary>
    Private _NAZEV As String
    Private _Vlastnik As String
    Private _Spravce As Boolean
    Private _Pracovnici As Boolean
    Private _Ukony As Boolean
    Private _Zamky As Boolean
    Private _SETRENI As Boolean
    Private _KONTROLY As Boolean
    Private _KONTAKTY As Boolean
    Private _STANDARDY As Boolean
    Private _SMLOUVY As Boolean
    Private _OKRSEK As String
    Private _POKLADNA As String
    Private _STIZNOSTI As Boolean
    Private _DATA As String
    Private _GDPR As Boolean
    Private _PLACHTA As Boolean
    Private _DOKUMENTY As Boolean
    Private _ISENABLED As Boolean
    ''' <summary>
    ''' Nullable key to PRACOVNIK.ID, kept in step with _PRACOVNIKPRACOVNIK by the
    ''' PRACOVNIKPRACOVNIK setter, which writes this field directly.
    ''' </summary>
    Private _PRACOVNIK As Nullable(Of Integer)
    Private _HR As Boolean
    Private _KONTROLA_ZAMEK As Boolean
    Private _ODPRAC_ZAMEK As Boolean
    Private _QR_POLOHA As Boolean
    Private _DESKTOP As Boolean
    Private _WEB As Boolean
    Private _KLIENTI As Boolean
    Private _UCTOVANI As Boolean
    Private _CTECKY As Boolean
    Private _KLIENT_ZAMEK As Boolean
    Private _IPP_ZAMEK As Boolean
    ''' <summary>
    ''' Child collections joined on NAZEV = UZIVATEL, created in the constructor with attach and
    ''' detach callbacks that maintain each child's back reference.
    ''' </summary>
    Private _KONTROLA_ODBERs As EntitySet(Of KONTROLA_ODBER)
    Private _MSG_ODBERs As EntitySet(Of MSG_ODBER)
    ''' <summary>
    ''' Deferred parent reference, and its HasLoadedOrAssignedValue decides whether the PRACOVNIK
    ''' key may still be set directly.
    ''' </summary>
    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name is raised on every PropertyChanging, so
    ''' no allocation happens per change, and listeners cannot tell from it which property is about
    ''' to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a T-SQL string literal, so ab'c becomes
    ''' ab''c. Nothing passes through unchanged.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Doubles closing brackets so the value can sit inside a bracketed T-SQL identifier, so a]b
    ''' becomes [a]]b] once wrapped. Nothing passes through unchanged.
    ''' </summary>
    Private Shared Function SqlName(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("]", "]]")
    End Function

    ''' <summary>
    ''' Creates a server login named NAZEV with password heslo, then a user for it in the current
    ''' database, and adds that user to db_owner. It returns False before touching the server when
    ''' NAZEV is empty or Nothing, since VB treats Nothing = "" as True, or when JsemSecurityAdmin
    ''' returns False. Otherwise it returns True only if no exception occurs and Err.Number is still
    ''' 0.
    ''' </summary>
    Public Function CreateUserDB(ByVal myContext As DDataContext, ByVal heslo As String) As Boolean

        If NAZEV = "" Then Return False

        If JsemSecurityAdmin() = False Then
            ChyboveHlaseni("Oprávnění, které je fyzicky přiděleno tomuto účtu bohužel neumožňuje zřizovat další uživatele v databázi." &
                           vbCrLf & vbCrLf &
                           "(Pokud to chcete změnit, požádejte administrátora databázového serveru, aby Vás přidal do skupiny 'securityadmin')")
            Return False
        End If


        Try

            ' Below major version 10 the sp_addlogin procedure is used with GlobaldbName as the
            ' default database. From 10 up, CREATE LOGIN is used with master as the default
            ' database and with password expiry and policy checks turned off.
            If SQLServerVersion(myContext) < 10 Then

                ExecuteActionCommand(myContext, "exec sp_addlogin N'" & SqlText(NAZEV) & "', '" & SqlText(heslo) & "', '" & SqlText(GlobaldbName) & "'", False)

            Else

                ExecuteActionCommand(myContext, $"CREATE LOGIN [{SqlName(NAZEV)}] WITH PASSWORD=N'{SqlText(heslo)}', DEFAULT_DATABASE=[master], CHECK_EXPIRATION=OFF, CHECK_POLICY=OFF", False)

            End If

            ' Any same-named schema and user are dropped before CREATE USER, because CREATE USER
            ' fails when the name is already taken in the database. The schema goes first because
            ' SQL Server will not drop a user that still owns a schema.
            ExecuteActionCommand(myContext, $"DROP SCHEMA [{SqlName(NAZEV)}]", True)
            ExecuteActionCommand(myContext, $"DROP USER [{SqlName(NAZEV)}]", True)
            ExecuteActionCommand(myContext, $"CREATE USER [{SqlName(NAZEV)}] FOR LOGIN [{SqlName(NAZEV)}]", False)
            ' sp_grantdbaccess and sp_addrolemember then give the new user access and db_owner
            ' membership in this database.
            ExecuteActionCommand(myContext, "EXEC sp_grantdbaccess N'" & SqlText(NAZEV) & "'", True)
            ExecuteActionCommand(myContext, "EXEC sp_addrolemember N'db_owner', N'" & SqlText(NAZEV) & "'", True)

            ' Err.Number is read here rather than relying on an exception alone. Any exception
            ' thrown by the steps above skips this check and lands in the Catch, which also
            ' returns False.
            If Err.Number = 0 Then
                InformacniHlaseni("Nový uživatel <" & NAZEV & "> byl založen s heslem <" & heslo & ">.")
                Return True
            Else
                ChyboveHlaseni("Při zakládání nového uživatele došlo k chybě č. " & Err.Number & ", '" & Err.Description & "'" & vbCrLf & vbCrLf & "Je možné, že zadaný uživatel již v databázi existuje.")
                Return False
            End If


        Catch ex As Exception
            ChyboveHlaseni("Při zakládání nového uživatele došlo k chybě: '{0}'.", ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Applies a changed ISENABLED to the database user. When the flag is set, the user is dropped
    ''' and, only if ISENABLED is True, recreated for the existing login and put back into db_owner,
    ''' and then the change is logged. It returns False for an empty NAZEV, a False
    ''' JsemSecurityAdmin or an exception, and True otherwise, including when the flag is not set
    ''' and nothing is done.
    ''' </summary>
    Public Function SetUserDBStatus(ByVal myContext As DDataContext) As Boolean
        If NAZEV = "" Then Return False

        If JsemSecurityAdmin() = False Then
            ChyboveHlaseni("Oprávnění, které je fyzicky přiděleno tomuto účtu bohužel neumožňuje zřizovat další uživatele v databázi." &
                           vbCrLf & vbCrLf &
                           "(Pokud to chcete změnit, požádejte administrátora databázového serveru, aby Vás přidal do skupiny 'securityadmin')")
            Return False
        End If

        If isEnabledPriznakZmena Then
            Try

                ' zrušení a opětovné vytvoření vázaného virtuálního účtu v databázi
                ExecuteActionCommand(myContext, $"DROP USER [{SqlName(NAZEV)}]", True)

                ' When disabling, only the DROP USER runs, so the server login still exists but
                ' has no user in this database. When enabling, the user is recreated, which needs
                ' that login to exist already.
                If ISENABLED Then
                    ExecuteActionCommand(myContext, $"CREATE USER [{SqlName(NAZEV)}] FOR LOGIN [{SqlName(NAZEV)}]", False)

                    ' Below major version 14 sp_addrolemember is used, and from 14 on ALTER ROLE
                    ' ... ADD MEMBER is used. Both add the user to db_owner.
                    If SQLServerVersion(myContext) < 14 Then
                        ExecuteActionCommand(myContext, "EXEC sp_addrolemember N'db_owner', N'" & SqlText(NAZEV) & "'", True)
                    Else
                        ' úprava v SQL 2017
                        ExecuteActionCommand(myContext, "ALTER ROLE [db_owner] ADD MEMBER [" & SqlName(NAZEV) & "]", True)
                    End If
                End If

                ' Written only when the user commands above ran without throwing, recorded as an
                ' Update under UZIVATEL.
                VytvorLogManualne(myContext, "UZIVATEL", ChangeAction.Update, $"Změna statusu uživatele '{NAZEV}'", 0)

            Catch ex As Exception
                ChyboveHlaseni("Při změně statusu uživatele došlo k chybě: '{0}'.", ex.Message)
                Return False
            End Try

        End If

        Return True

    End Function

    ''' <summary>
    ''' Asks for confirmation, then removes db_owner membership, database access and the server
    ''' login for NAZEV. On success it runs spOdstranPrava for the same name and writes a Delete log
    ''' entry. When the answer is not Yes, the function reaches End Function without a Return and so
    ''' yields False, the Boolean default.
    ''' </summary>
    Public Function RemoveUserDB(ByVal myContext As DDataContext) As Boolean
        Dim user As String

        ' Copied once into user so every command and message in this call uses the same name.
        user = NAZEV

        If user = "" Then Return False

        ' The answer is stored in Message and compared with MsgBoxResult.Yes, and the
        ' JsemSecurityAdmin check only runs after the user has agreed.
        Message = DotazovaciHlaseni("Opravdu chcete odstranit uživatele <" & user & "> z databáze?" & vbCrLf & vbCrLf &
                                    "Pokud to provedete, tento uživatel se již nebude moci přihlásit.")

        If Message = MsgBoxResult.Yes Then
            If JsemSecurityAdmin() = False Then
                ChyboveHlaseni("Oprávnění, které je fyzicky přiděleno tomuto účtu bohužel neumožňuje odstraňovat další uživatele v databázi." &
                               vbCrLf & vbCrLf &
                               "(Pokud to chcete změnit, požádejte administrátora databázového serveru, aby Vás přidal do skupiny 'securityadmin')")
                Return False
            End If

            Try
                ' The user's role membership and database access are removed first, and the login
                ' is dropped from master last, so the database user is gone before the login it
                ' maps to.
                ExecuteActionCommand(myContext, "EXEC sp_droprolemember N'db_owner', N'" & SqlText(user) & "'", False)
                ExecuteActionCommand(myContext, "EXEC dbo.sp_revokedbaccess '" & SqlText(user) & "'", False)
                ExecuteActionCommand(myContext, "EXEC master.dbo.sp_droplogin @loginame = '" & SqlText(user) & "'", False)

                ' Only a zero Err.Number after the three drops leads to spOdstranPrava, the
                ' information message and the Delete log entry. A nonzero number skips all three
                ' and reports the error number and description instead.
                If Err.Number = 0 Then
                    ExecuteActionCommand(myContext, "spOdstranPrava '" & SqlText(user) & "'", False)
                    InformacniHlaseni("Uživatel <" & user & "> byl odstraněn z databáze.")
                    VytvorLogManualne(myContext, "UZIVATEL", ChangeAction.Delete, $"Uživatel '{NAZEV}' odstraněn z databáze", 0)
                    Return True
                Else
                    ChyboveHlaseni("Při odstraňování uživatele došlo k chybě č. " & Err.Number & ", '" & Err.Description & "'" & vbCrLf & vbCrLf & "Je možné, že zadaný uživatel již v databázi neexistuje.")
                    Return False
                End If
            Catch ex As Exception
                ChyboveHlaseni("Při odstraňování uživatele došlo k chybě: '{0}'.", ex.Message)
                Return False
            End Try
        End If

    End Function

    ''' <summary>
    ''' Builds a display string from NAZEV and ISENABLED, and if formatting throws, the runtime type
    ''' name is returned instead.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return $"Uživatel - {NAZEV}, Aktivní={ISENABLED:Ano;0;Ne}"
        Catch
            Return Me.GetType().Name
        End Try
    End Function

#Region "Private Property Changed and Changing Methods"
    ''' <summary>
    ''' Deletes and ChangeAction.None skip validation entirely, as does any change while validuj is
    ''' False. Inserts and updates run ValidujDleAnotaci and then VyhodChyby, in that order.
    ''' </summary>
    Private Sub OnValidate(action As ChangeAction)
        If action <> ChangeAction.None AndAlso action <> ChangeAction.Delete AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub


    ''' <summary>
    ''' Runs from the constructor, so these assignments go through the setters. ISENABLED moving
    ''' from False to True sets isEnabledPriznakZmena, while UCTOVANI and CTECKY already hold False,
    ''' so those two assignments change nothing and raise no events. NAZEV starts as an empty
    ''' string, which makes the three user-management methods return False until a name is assigned.
    ''' </summary>
    Private Sub OnCreated()
        NAZEV = ""
        ISENABLED = True
        DESKTOP = True
        WEB = True
        KLIENTI = True
        UCTOVANI = False
        CTECKY = False
    End Sub

    ''' <summary>
    ''' Called by the ISENABLED setter only when the value really changes, after PropertyChanged has
    ''' been raised.
    ''' </summary>
    Private Sub OnISENABLEDChanged()
        isEnabledPriznakZmena = True
    End Sub

#End Region

    ''' <summary>
    ''' Creates the two child sets with their callbacks before OnCreated runs, so the default values
    ''' are applied to an object whose association fields already exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._KONTROLA_ODBERs = New EntitySet(Of KONTROLA_ODBER)(AddressOf Me.attach_KONTROLA_ODBERs, AddressOf Me.detach_KONTROLA_ODBERs)
        Me._MSG_ODBERs = New EntitySet(Of MSG_ODBER)(AddressOf Me.attach_MSG_ODBERs, AddressOf Me.detach_MSG_ODBERs)
        ' EntityRef is a structure, so this leaves it in its default state with no entity loaded
        ' or assigned.
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        OnCreated()
    End Sub

    ''' <summary>
    ''' The primary key, also used as the login and database user name. UpdateCheck.Never here and
    ''' on every other column keeps all columns out of the optimistic concurrency check on update.
    ''' </summary>
    <Column(Storage:="_NAZEV", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)
            ' String.Equals treats Nothing and an empty string as different, so moving from
            ' Nothing to "" still raises both events.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property and the next four map to lowercase column names given through Name, while the
    ''' properties keep their own casing.
    ''' </summary>
    <Column(Name:="vlastnik", Storage:="_Vlastnik", DbType:="NVarChar(128)", UpdateCheck:=UpdateCheck.Never)>
    Public Property Vlastnik() As String
        Get
            Return Me._Vlastnik
        End Get
        Set(value As String)
            If (String.Equals(Me._Vlastnik, value) = False) Then
                Me.SendPropertyChanging()
                Me._Vlastnik = value
                Me.SendPropertyChanged("Vlastnik")
            End If
        End Set
    End Property

    <Column(Name:="spravce", Storage:="_Spravce", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property Spravce() As Boolean
        Get
            Return Me._Spravce
        End Get
        Set(value As Boolean)
            ' Every Boolean setter follows this pattern. The events fire and the field is stored
            ' only when the new value differs, so reassigning the current value leaves the entity
            ' unchanged for the tracker.
            If ((Me._Spravce = value) = False) Then
                Me.SendPropertyChanging()
                Me._Spravce = value
                Me.SendPropertyChanged("Spravce")
            End If
        End Set
    End Property

    <Column(Name:="pracovnici", Storage:="_Pracovnici", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property Pracovnici() As Boolean
        Get
            Return Me._Pracovnici
        End Get
        Set(value As Boolean)
            If ((Me._Pracovnici = value) = False) Then
                Me.SendPropertyChanging()
                Me._Pracovnici = value
                Me.SendPropertyChanged("Pracovnici")
            End If
        End Set
    End Property

    <Column(Name:="ukony", Storage:="_Ukony", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property Ukony() As Boolean
        Get
            Return Me._Ukony
        End Get
        Set(value As Boolean)
            If ((Me._Ukony = value) = False) Then
                Me.SendPropertyChanging()
                Me._Ukony = value
                Me.SendPropertyChanged("Ukony")
            End If
        End Set
    End Property

    <Column(Name:="zamky", Storage:="_Zamky", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property Zamky() As Boolean
        Get
            Return Me._Zamky
        End Get
        Set(value As Boolean)
            If ((Me._Zamky = value) = False) Then
                Me.SendPropertyChanging()
                Me._Zamky = value
                Me.SendPropertyChanged("Zamky")
            End If
        End Set
    End Property

    <Column(Storage:="_SETRENI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property SETRENI() As Boolean
        Get
            Return Me._SETRENI
        End Get
        Set(value As Boolean)
            If ((Me._SETRENI = value) = False) Then
                Me.SendPropertyChanging()
                Me._SETRENI = value
                Me.SendPropertyChanged("SETRENI")
            End If
        End Set
    End Property

    <Column(Storage:="_KONTROLY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KONTROLY() As Boolean
        Get
            Return Me._KONTROLY
        End Get
        Set(value As Boolean)
            If ((Me._KONTROLY = value) = False) Then
                Me.SendPropertyChanging()
                Me._KONTROLY = value
                Me.SendPropertyChanged("KONTROLY")
            End If
        End Set
    End Property

    <Column(Storage:="_KONTAKTY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KONTAKTY() As Boolean
        Get
            Return Me._KONTAKTY
        End Get
        Set(value As Boolean)
            If ((Me._KONTAKTY = value) = False) Then
                Me.SendPropertyChanging()
                Me._KONTAKTY = value
                Me.SendPropertyChanged("KONTAKTY")
            End If
        End Set
    End Property

    <Column(Storage:="_STANDARDY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property STANDARDY() As Boolean
        Get
            Return Me._STANDARDY
        End Get
        Set(value As Boolean)
            If ((Me._STANDARDY = value) = False) Then
                Me.SendPropertyChanging()
                Me._STANDARDY = value
                Me.SendPropertyChanged("STANDARDY")
            End If
        End Set
    End Property

    <Column(Storage:="_SMLOUVY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property SMLOUVY() As Boolean
        Get
            Return Me._SMLOUVY
        End Get
        Set(value As Boolean)
            If ((Me._SMLOUVY = value) = False) Then
                Me.SendPropertyChanging()
                Me._SMLOUVY = value
                Me.SendPropertyChanged("SMLOUVY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(100) is a non-Unicode column, unlike the NVarChar key, so characters outside the
    ''' database code page are not kept as entered when saved.
    ''' </summary>
    <Column(Storage:="_OKRSEK", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me.SendPropertyChanging()
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property

    <Column(Storage:="_POKLADNA", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>
    Public Property POKLADNA() As String
        Get
            Return Me._POKLADNA
        End Get
        Set(value As String)
            If (String.Equals(Me._POKLADNA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POKLADNA = value
                Me.SendPropertyChanged("POKLADNA")
            End If
        End Set
    End Property

    <Column(Storage:="_STIZNOSTI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property STIZNOSTI() As Boolean
        Get
            Return Me._STIZNOSTI
        End Get
        Set(value As Boolean)
            If ((Me._STIZNOSTI = value) = False) Then
                Me.SendPropertyChanging()
                Me._STIZNOSTI = value
                Me.SendPropertyChanged("STIZNOSTI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped to the Text type, so the column has no fixed length limit here.
    ''' </summary>
    <Column(Storage:="_DATA", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATA() As String
        Get
            Return Me._DATA
        End Get
        Set(value As String)
            If (String.Equals(Me._DATA, value) = False) Then
                Me.SendPropertyChanging()
                Me._DATA = value
                Me.SendPropertyChanged("DATA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shadows hides a member named GDPR inherited from BaseBusiness. Code holding the object as
    ''' BaseBusiness reaches the base member, not this column.
    ''' </summary>
    <Column(Storage:="_GDPR", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Shadows Property GDPR() As Boolean
        Get
            Return Me._GDPR
        End Get
        Set(value As Boolean)
            If ((Me._GDPR = value) = False) Then
                Me.SendPropertyChanging()
                Me._GDPR = value
                Me.SendPropertyChanged("GDPR")
            End If
        End Set
    End Property

    <Column(Storage:="_PLACHTA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property PLACHTA() As Boolean
        Get
            Return Me._PLACHTA
        End Get
        Set(value As Boolean)
            If ((Me._PLACHTA = value) = False) Then
                Me.SendPropertyChanging()
                Me._PLACHTA = value
                Me.SendPropertyChanged("PLACHTA")
            End If
        End Set
    End Property

    <Column(Storage:="_DOKUMENTY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DOKUMENTY() As Boolean
        Get
            Return Me._DOKUMENTY
        End Get
        Set(value As Boolean)
            If ((Me._DOKUMENTY = value) = False) Then
                Me.SendPropertyChanging()
                Me._DOKUMENTY = value
                Me.SendPropertyChanged("DOKUMENTY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other Boolean setters, this one calls OnISENABLEDChanged after PropertyChanged,
    ''' which raises the flag that SetUserDBStatus acts on.
    ''' </summary>
    <Column(Storage:="_ISENABLED", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ISENABLED() As Boolean
        Get
            Return Me._ISENABLED
        End Get
        Set(value As Boolean)
            If ((Me._ISENABLED = value) = False) Then
                Me.SendPropertyChanging()
                Me._ISENABLED = value
                Me.SendPropertyChanged("ISENABLED")
                Me.OnISENABLEDChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable Equals makes Nothing to Nothing a no-op, while Nothing to 5 or 5 to 6 goes
            ' on to the checks below.
            If (Me._PRACOVNIK.Equals(value) = False) Then
                ' Once the parent entity has been loaded or assigned, the raw key can no longer be
                ' changed here and the exception is thrown. PRACOVNIKPRACOVNIK must be set
                ' instead, and it updates this key itself.
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Column(Storage:="_HR", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property HR() As Boolean
        Get
            Return Me._HR
        End Get
        Set(value As Boolean)
            If ((Me._HR = value) = False) Then
                Me.SendPropertyChanging()
                Me._HR = value
                Me.SendPropertyChanged("HR")
            End If
        End Set
    End Property

    <Column(Storage:="_KONTROLA_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KONTROLA_ZAMEK() As Boolean
        Get
            Return Me._KONTROLA_ZAMEK
        End Get
        Set(value As Boolean)
            If ((Me._KONTROLA_ZAMEK = value) = False) Then
                Me.SendPropertyChanging()
                Me._KONTROLA_ZAMEK = value
                Me.SendPropertyChanged("KONTROLA_ZAMEK")
            End If
        End Set
    End Property

    <Column(Storage:="_ODPRAC_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ODPRAC_ZAMEK() As Boolean
        Get
            Return Me._ODPRAC_ZAMEK
        End Get
        Set(value As Boolean)
            If ((Me._ODPRAC_ZAMEK = value) = False) Then
                Me.SendPropertyChanging()
                Me._ODPRAC_ZAMEK = value
                Me.SendPropertyChanged("ODPRAC_ZAMEK")
            End If
        End Set
    End Property

    <Column(Storage:="_QR_POLOHA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property QR_POLOHA() As Boolean
        Get
            Return Me._QR_POLOHA
        End Get
        Set(value As Boolean)
            If ((Me._QR_POLOHA = value) = False) Then
                Me.SendPropertyChanging()
                Me._QR_POLOHA = value
                Me.SendPropertyChanged("QR_POLOHA")
            End If
        End Set
    End Property

    <Column(Storage:="_DESKTOP", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DESKTOP() As Boolean
        Get
            Return Me._DESKTOP
        End Get
        Set(value As Boolean)
            If ((Me._DESKTOP = value) = False) Then
                Me.SendPropertyChanging()
                Me._DESKTOP = value
                Me.SendPropertyChanged("DESKTOP")
            End If
        End Set
    End Property

    <Column(Storage:="_WEB", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property WEB() As Boolean
        Get
            Return Me._WEB
        End Get
        Set(value As Boolean)
            If ((Me._WEB = value) = False) Then
                Me.SendPropertyChanging()
                Me._WEB = value
                Me.SendPropertyChanged("WEB")
            End If
        End Set
    End Property

    <Column(Storage:="_KLIENTI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENTI() As Boolean
        Get
            Return Me._KLIENTI
        End Get
        Set(value As Boolean)
            If ((Me._KLIENTI = value) = False) Then
                Me.SendPropertyChanging()
                Me._KLIENTI = value
                Me.SendPropertyChanged("KLIENTI")
            End If
        End Set
    End Property

    <Column(Storage:="_UCTOVANI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property UCTOVANI() As Boolean
        Get
            Return Me._UCTOVANI
        End Get
        Set(value As Boolean)
            If ((Me._UCTOVANI = value) = False) Then
                Me.SendPropertyChanging()
                Me._UCTOVANI = value
                Me.SendPropertyChanged("UCTOVANI")
            End If
        End Set
    End Property

    <Column(Storage:="_CTECKY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property CTECKY() As Boolean
        Get
            Return Me._CTECKY
        End Get
        Set(value As Boolean)
            If ((Me._CTECKY = value) = False) Then
                Me.SendPropertyChanging()
                Me._CTECKY = value
                Me.SendPropertyChanged("CTECKY")
            End If
        End Set
    End Property

    <Column(Storage:="_KLIENT_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT_ZAMEK() As Boolean
        Get
            Return Me._KLIENT_ZAMEK
        End Get
        Set(value As Boolean)
            If ((Me._KLIENT_ZAMEK = value) = False) Then
                Me.SendPropertyChanging()
                Me._KLIENT_ZAMEK = value
                Me.SendPropertyChanged("KLIENT_ZAMEK")
            End If
        End Set
    End Property

    <Column(Storage:="_IPP_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property IPP_ZAMEK() As Boolean
        Get
            Return Me._IPP_ZAMEK
        End Get
        Set(value As Boolean)
            If ((Me._IPP_ZAMEK = value) = False) Then
                Me.SendPropertyChanging()
                Me._IPP_ZAMEK = value
                Me.SendPropertyChanged("IPP_ZAMEK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds the KONTROLA_ODBER rows whose UZIVATEL equals this NAZEV. Assigning copies the given
    ''' items in through Assign rather than replacing the EntitySet instance, so the attach and
    ''' detach callbacks stay in force.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Association(Name:="FK_KONTROLA_ODBER_UZIVATEL", Storage:="_KONTROLA_ODBERs", ThisKey:="NAZEV", OtherKey:="UZIVATEL", DeleteRule:="NO ACTION")>
    Public Property KONTROLA_ODBERs() As EntitySet(Of KONTROLA_ODBER)
        Get
            Return Me._KONTROLA_ODBERs
        End Get
        Set(value As EntitySet(Of KONTROLA_ODBER))
            Me._KONTROLA_ODBERs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Same arrangement for MSG_ODBER rows, joined on UZIVATEL = NAZEV with NO ACTION on delete.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Association(Name:="FK_MSG_ODBER_UZIVATEL", Storage:="_MSG_ODBERs", ThisKey:="NAZEV", OtherKey:="UZIVATEL", DeleteRule:="NO ACTION")>
    Public Property MSG_ODBERs() As EntitySet(Of MSG_ODBER)
        Get
            Return Me._MSG_ODBERs
        End Get
        Set(value As EntitySet(Of MSG_ODBER))
            Me._MSG_ODBERs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Parent PRACOVNIK joined on PRACOVNIK = ID, and IsForeignKey marks this side as the one
    ''' holding the key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.Association(Name:="FK_OBEDY_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            ' Proceeds when the entity differs or when the reference has never been loaded or
            ' assigned. So assigning Nothing to an unloaded reference still runs, marking it
            ' assigned and clearing _PRACOVNIK.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old parent drops this entity from its OBEDies, with Entity cleared
                ' beforehand so that a call back into this setter during Remove finds no previous
                ' parent to detach again.
                If ((previousValue Is Nothing) = False) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.OBEDies.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                ' The key field is written directly rather than through the PRACOVNIK property,
                ' whose setter would throw now that the reference holds a value. A parent with ID
                ' 7 sets _PRACOVNIK to 7, and Nothing clears it.
                If ((value Is Nothing) = False) Then
                    value.OBEDies.Add(Me)
                    Me._PRACOVNIK = New Nullable(Of Integer)(value.ID)
                Else
                    Me._PRACOVNIK = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before any field is written, using the shared empty arguments. Every column setter,
    ''' the parent setter and each child callback call it first.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new argument object carrying the property name is created for each call, unlike the shared
    ''' one used for the changing event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Invoked by the EntitySet when a KONTROLA_ODBER is added. It marks this entity as changing,
    ''' then points the child's OBEDY back at it so both sides agree.
    ''' </summary>
    Private Sub attach_KONTROLA_ODBERs(ByVal entity As KONTROLA_ODBER)
        Me.SendPropertyChanging()
        entity.OBEDY = Me
    End Sub

    ''' <summary>
    ''' Invoked when a KONTROLA_ODBER leaves the set, and it clears the child's OBEDY reference.
    ''' </summary>
    Private Sub detach_KONTROLA_ODBERs(ByVal entity As KONTROLA_ODBER)
        Me.SendPropertyChanging()
        entity.OBEDY = Nothing
    End Sub

    ''' <summary>
    ''' Same pair of callbacks for MSG_ODBER, setting or clearing the child's OBEDY reference as
    ''' items join or leave the set.
    ''' </summary>
    Private Sub attach_MSG_ODBERs(ByVal entity As MSG_ODBER)
        Me.SendPropertyChanging()
        entity.OBEDY = Me
    End Sub

    Private Sub detach_MSG_ODBERs(ByVal entity As MSG_ODBER)
        Me.SendPropertyChanging()
        entity.OBEDY = Nothing
    End Sub

End Class
