' Holds the application's shared state: the logged-in user's permission flags, settings kept in
' config.xml beside the executable through the ConfigManager CR, and settings looked up in the
' in-memory table dtConfig. Each config.xml property reads or writes through CR on every access,
' and several values are stored encrypted with Cry and decrypted when read. The database-side
' properties all go through LeggiValoreConfigDB, so they return only their fallbacks until
' dtConfig has been filled. LeggiPermessi needs Utente.IDUtente set first; it queries
' UTENTI_PERMESSI through ClientPipe and copies the row into the u* fields. Failures throughout
' are written by ScriviLogEx, which serializes writers on a shared lock.
Imports System.Globalization
Imports System.IO
Imports System.Management
Imports System.Text
Imports System.Threading
Imports Blog.Localizer

''' <summary> 
''' Classe che ingloba tutte le variabili Globali 
''' </summary> 
Public Class Globals
    ''' <summary>
    ''' No member of this class assigns or reads this value; it is shared state for the rest of the
    ''' program.
    ''' </summary>
    Public Shared DataServer As DateTime
    ''' <summary>
    ''' Language code passed to Traduzioni.Traduci by LeggiPermessi and LeggiValoreConfigDB. It is
    ''' separate from the LinguaAttiva property, which reads config.xml, and nothing here assigns
    ''' it, so it must be set before those log messages are translated.
    ''' </summary>
    Public Shared m_LinguaAttiva As String

    ''' <summary>
    ''' Built from Application.StartupPath, so config.xml is found next to the executable whatever
    ''' the working directory is. LogoFornitore uses Directory.GetCurrentDirectory instead, so the
    ''' two files can end up in different folders.
    ''' </summary>
    Public Shared FileConfigurazione As String = Application.StartupPath + "\config.xml"
    ''' <summary>
    ''' Shared field initializers run in declaration order, so this must stay below
    ''' FileConfigurazione. If it moved above, the path passed in would still be Nothing. Every
    ''' config.xml property below reads and writes through this one instance.
    ''' </summary>
    Private Shared CR As ConfigManager = New ConfigManager(FileConfigurazione, True, False)
    ''' <summary>
    ''' Cry encrypts and decrypts config.xml secrets and the encrypted values taken from dtConfig,
    ''' CryXml decrypts the files read by DeCriptaDsPna, and CryCloud serves AccessCloud; each
    ''' instance is built with its own key.
    ''' </summary>
    Public Shared Cry As Crypto = New Crypto("<CRYPTO_KEY>")
    Public Shared CryXml As Crypto = New Crypto("<CRYPTO_KEY_XML>")
    Public Shared CryCloud As Crypto = New Crypto("<CRYPTO_KEY_CLOUD>")
    Public Shared CryLocal As Crypto = New Crypto("<CRYPTO_KEY_LOCAL>")

    ''' <summary>
    ''' These take a single snapshot of ServerBlog and Percorso when the type initializes, so they
    ''' depend on CR and must stay below it. Later writes through the property setters do not
    ''' refresh these fields.
    ''' </summary>
    Public Shared m_Server As String = ServerBlog
    Public Shared m_Percorso As String = Percorso

    Public Shared Discovering As Boolean = False
    Public Shared iMac As Integer = 0
    Public Shared Contatask As Integer = 0

    Public Shared QuantiTotali As Integer = 0

    ' TabOn - TabOff
    Public Shared uImpostazioni As Integer = 0

    ''' <summary>
    ''' LeggiPermessi fills this field and the other u* fields from the matching UTENTI_PERMESSI
    ''' columns. They stay 0 until it runs. If the query finds no row they are not reset, so they
    ''' keep the values of any user read earlier.
    ''' </summary>
    Public Shared uUtenti As Integer = 0
    Public Shared uAmministratori As Integer = 0
    Public Shared uEccezioni As Integer = 0
    Public Shared uIdEventi As Integer = 0
    Public Shared uControlloFiles As Integer = 0

    Public Shared uAllarmi As Integer = 0
    Public Shared uAllarmiFiles As Integer = 0
    Public Shared uAllarmiSoftware As Integer = 0

    Public Shared uElencoMacchine As Integer = 0
    Public Shared uInventarioSoftware As Integer = 0
    Public Shared uInventarioHardware As Integer = 0
    Public Shared uEventiInterni As Integer = 0
    Public Shared uArchiviXml As Integer = 0

    Public Shared uVistaMacchineUtenti As Integer = 0
    Public Shared uVistaUtentiLocali As Integer = 0
    Public Shared uDashBoard As Integer = 0
    Public Shared uCruscotto As Integer = 0

    Public Shared uLogEventi As Integer = 0
    Public Shared uLogFiles As Integer = 0
    Public Shared uLogUsb As Integer = 0
    Public Shared uLogSql As Integer = 0
    Public Shared uLogProcessi As Integer = 0
    Public Shared uLogStampe As Integer = 0
    Public Shared uLogFails As Integer = 0
    Public Shared uLogSysLog As Integer = 0

    Public Shared uTestMacchine As Integer = 0

    ''' <summary>
    ''' The database can store 2 in the four columns behind these fields; LeggiPermessi folds 2 into
    ''' 1 for them, so they never hold 2.
    ''' </summary>
    Public Shared uVerificaAggiornamenti As Integer = 0
    Public Shared uVerificaLicenza As Integer = 0

    Public Shared uBenchMark As Integer = 0

    Public Shared uWorkingLog As Integer = 0

    Public Shared uElencoExport As Integer = 0

    Public Shared uUsaIA As Integer = 0

    Public Shared m_StringaSelezione As String = String.Empty
    ''' <summary>
    ''' A table with ID and TESTO columns, searched by LeggiValoreConfigDB. No member here fills it.
    ''' While it is Nothing, every database-side property logs one line per read and falls back to
    ''' its default or to an empty string.
    ''' </summary>
    Public Shared dtConfig As DataTable = Nothing

    ''' <summary>
    ''' Taken only by ScriviLogEx, so threads in this process do not interleave the
    ''' create-and-append steps on the log file.
    ''' </summary>
    Private Shared lock As New Object() ' Oggetto di lock per la sincronizzazione

    ''' <summary>
    ''' Every member is Shared, so an instance carries no state of its own.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Loads the permission row for Globals.Utente.IDUtente into the shared u* fields, which the
    ''' rest of the program reads afterwards. Utente.IDUtente must be set before the call; with its
    ''' default of 0, the query asks for the row of user 0.
    ''' </summary>
    Public Shared Sub LeggiPermessi()
        Try
            ' IDUtente is an Integer, so it is appended to the query text as plain digits.
            Dim sSql As String = "SELECT * FROM UTENTI_PERMESSI WHERE ID_UTENTE = " & Globals.Utente.IDUtente
            Dim cp As ClientPipe = New ClientPipe()

            Dim dtu As DataTable
            Dim dru As DataRow
            ' The request is routed to the "dbconfig" target, and the result is read from cp.dt
            ' only after SendRequest returns, so these two steps must stay in this order.
            cp.SendRequest("dbconfig", sSql)
            dtu = cp.dt
            If Not dtu Is Nothing AndAlso dtu.Rows.Count > 0 Then
                ' Only the first row is used; any further rows for the same user are ignored.
                dru = dtu.Rows(0)
                ' Each column value is converted implicitly to Integer. A DBNull or non-numeric
                ' column throws into the Catch. Fields assigned before the failing column then
                ' hold the new user's values, while the fields after it keep their old ones.
                uImpostazioni = dru("IMPOSTAZIONI")
                uUtenti = dru("UTENTI")

                uAmministratori = dru("AMMINISTRATORI")
                uEccezioni = dru("ECCEZIONI")
                uIdEventi = dru("IDEVENTI")
                uControlloFiles = dru("CONTROLLO_FILES")

                uAllarmi = dru("ALLARMI_LOG")
                uAllarmiFiles = dru("ALLARMI_FILES")
                uAllarmiSoftware = dru("ALLARMI_SOFTWARE")

                uElencoMacchine = dru("ELENCO_MACCHINE")
                uInventarioSoftware = dru("INVENTARIO_SOFTWARE")
                uInventarioHardware = dru("INVENTARIO_HARDWARE")
                uEventiInterni = dru("EVENTI_INTERNI")
                uArchiviXml = dru("ARCHIVI_XML")

                uVistaMacchineUtenti = dru("VISTA_MACCHINE_UTENTI")
                uVistaUtentiLocali = dru("VISTA_UTENTI_LOCALI")
                uDashBoard = dru("DASHBOARD")
                uCruscotto = dru("CRUSCOTTO")

                uLogEventi = dru("LOG_EVENTI")
                uLogFiles = dru("LOG_FILES")
                uLogUsb = dru("LOG_USB")
                uLogSql = dru("LOG_SQL")
                uLogProcessi = dru("LOG_PROCESSI")
                uLogStampe = dru("LOG_STAMPE")
                uLogFails = dru("LOG_FAILS")
                uLogSysLog = dru("LOG_SYSLOG")

                uTestMacchine = dru("TEST_MACCHINE")

                uWorkingLog = dru("WORKINGLOG")

                uElencoExport = dru("ELENCO_EXPORT")

                ' The value 2 is mapped to 1 and every other value is copied unchanged. For
                ' example, USA_IA = 2 gives uUsaIA = 1, 0 stays 0, and 3 stays 3. The three blocks
                ' below follow the same rule.
                Dim ip As Integer = dru("USA_IA")
                uUsaIA = If(ip = 2, 1, ip)

                Dim iva As Integer = dru("VERIFICA_AGGIORNAMENTI")
                uVerificaAggiornamenti = If(iva = 2, 1, iva)

                Dim ivl As Integer = dru("VERIFICA_LICENZA")
                uVerificaLicenza = If(ivl = 2, 1, ivl)

                Dim ibm As Integer = dru("BENCHMARK")
                uBenchMark = If(ibm = 2, 1, ibm)
            Else
                ' No row was found: the translated message is logged with the user name appended,
                ' and the u* fields keep whatever they held before.
                ScriviLogEx(Traduzioni.Traduci("viewer.config.permessi", m_LinguaAttiva) & Globals.Utente.NomeUtente)
            End If
        Catch ex As Exception
            ' The exception is logged and swallowed, so callers cannot tell that the permissions
            ' are only partly loaded.
            ScriviLogEx("LeggiPermessi: " & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' When read, trailing whitespace is trimmed and then one trailing backslash is removed, so
    ''' "C:\Dati\  " becomes "C:\Dati" and "C:\Dati\\" becomes "C:\Dati\". The setter stores the
    ''' value untouched, so what is read back can differ from what was written.
    ''' </summary>
    Public Shared Property Percorso As String
        Get
            Dim retStr As String = String.Empty
            Try
                retStr = IfNull(CR.LeggiValoreConfig("Percorso"), "")
                retStr = retStr.TrimEnd()
                ' Right on an empty string returns an empty string, so a missing key passes
                ' through this check without error.
                If Right(retStr, 1) = "\" Then
                    retStr = retStr.Remove(retStr.Length - 1)
                End If
            Catch ex As Exception
                ScriviLogEx("Percorso -" & ex.Message)
            End Try
            Return retStr
        End Get
        Set(value As String)
            CR.SalvaConfig("Percorso", value)
        End Set
    End Property
    ''' <summary>
    ''' Only trailing whitespace is trimmed; unlike Percorso, a trailing backslash is kept.
    ''' </summary>
    Public Shared Property ServerBlog As String
        Get
            Dim retStr As String = String.Empty
            Try
                retStr = IfNull(CR.LeggiValoreConfig("ServerBlog"), "")
                retStr = retStr.TrimEnd()
            Catch ex As Exception
                ScriviLogEx("ServerBlog -" & ex.Message)
            End Try
            Return retStr
        End Get
        Set(value As String)
            CR.SalvaConfig("ServerBlog", value)
        End Set

    End Property
    ''' <summary>
    ''' Stored and returned as text. A missing or empty key reads as "True", and the text is not
    ''' checked against Boolean values here.
    ''' </summary>
    Public Shared Property CheckTime As String
        Get
            Return IfNull(CR.LeggiValoreConfig("CheckTime"), "True")
        End Get
        Set(value As String)
            CR.SalvaConfig("CheckTime", value)
        End Set
    End Property
    ''' <summary>
    ''' CBool converts the stored text. With no Try in this getter, text that is not a Boolean
    ''' throws out to the caller, while a missing key reads as False.
    ''' </summary>
    Public Shared Property AttivaUSB As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("AttivaUSB"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("AttivaUSB", value.ToString)
        End Set
    End Property
    Public Shared Property IsDebugMode As String
        Get
            Return IfNull(CR.LeggiValoreConfig("DebugMode"), "")
        End Get
        Set(value As String)
            CR.SalvaConfig("DebugMode", value)
        End Set
    End Property
    ''' <summary>
    ''' Backed by the key "Discovery" rather than the property name, and defaults to True when the
    ''' key is missing.
    ''' </summary>
    Public Shared Property Discovery1 As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("Discovery"), "True"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("Discovery", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' A missing key gives 0. Stored text that is not numeric makes CInt throw out to the caller.
    ''' </summary>
    Public Shared Property CodiceAttivazione As Integer
        Get
            Return CInt(IfNull(CR.LeggiValoreConfig("CodiceAttivazione"), "0"))
        End Get
        Set(value As Integer)
            CR.SalvaConfig("CodiceAttivazione", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Stored encrypted with Cry. An empty decryption result reads as "", and so does any exception
    ''' from reading or decrypting. The setter replaces its parameter with the cipher text before
    ''' saving it.
    ''' </summary>
    Public Shared Property UtenteBlog As String
        Get
            Dim s As String
            Try
                s = IfNull(Cry.DecryptData(CR.LeggiValoreConfig("UtenteBlog")), "")
            Catch ex As Exception
                s = ""
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("UtenteBlog", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Same encrypted round trip as UtenteBlog, using the key "LicenzaBlog".
    ''' </summary>
    Public Shared Property LicenzaBlog As String
        Get
            Dim s As String
            Try
                s = IfNull(Cry.DecryptData(CR.LeggiValoreConfig("LicenzaBlog")), "")
            Catch ex As Exception
                s = ""
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("LicenzaBlog", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' tmp starts as the thread culture's language but is overwritten by the stored value, or by
    ''' "it" when the key is missing. The culture value survives only if LeggiValoreConfig throws.
    ''' </summary>
    Public Shared Property LinguaAttiva As String
        Get
            Dim tmp As String = CercaLingua()
            Try
                tmp = IfNull(CR.LeggiValoreConfig("Lingua"), "it")
            Catch ex As Exception

            End Try
            Return tmp
        End Get
        Set(value As String)
            CR.SalvaConfig("Lingua", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' IfNull wraps the decrypted result, not the stored text. The fallback therefore covers an
    ''' empty decryption, while any exception yields "" rather than the fallback.
    ''' </summary>
    Public Shared Property Fornitore As String
        Get
            Dim s As String
            Try
                s = IfNull(Cry.DecryptData(CR.LeggiValoreConfig("Fornitore")), "Enterprise")
            Catch ex As Exception
                s = ""
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("Fornitore", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as Fornitore, with its own fallback: the fallback covers an empty decryption
    ''' and an exception yields "".
    ''' </summary>
    Public Shared Property FornitoreMail As String
        Get
            Dim s As String
            Try
                s = IfNull(Cry.DecryptData(CR.LeggiValoreConfig("FornitoreMail")), "info@fornitore.example")
            Catch ex As Exception
                s = ""
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("FornitoreMail", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as Fornitore, with its own fallback: the fallback covers an empty decryption
    ''' and an exception yields "".
    ''' </summary>
    Public Shared Property FornitoreTelefono As String
        Get
            Dim s As String
            Try
                s = IfNull(Cry.DecryptData(CR.LeggiValoreConfig("FornitoreTelefono")), "800 000000")
            Catch ex As Exception
                s = ""
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("FornitoreTelefono", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Reads logo.dat from the current directory, not from the startup folder that holds
    ''' config.xml.
    ''' </summary>
    Public Shared Property LogoFornitore As Image
        Get
            Dim img As Image
            Try
                ' A copy, so the file is not kept locked and a new logo can be saved over it
                Using letta As Image = Image.FromFile(Directory.GetCurrentDirectory + "\logo.dat")
                    img = New Bitmap(letta)
                End Using
            Catch ex As Exception
                ' Any failure to open or decode logo.dat, including a missing file, falls back to
                ' the embedded resource image.
                img = My.Resources._810
            End Try
            Return img

        End Get
        Set(value As Image)
            ' The image is written over logo.dat. The getter hands out a copy and releases the
            ' file, which lets this overwrite succeed; errors here are swallowed.
            Try
                value.Save(Directory.GetCurrentDirectory + "\logo.dat")
            Catch ex As Exception

            End Try

        End Set
    End Property
    ''' <summary>
    ''' Decrypts the stored expiry text, keeps the part before the first space, and tries a fixed
    ''' list of formats in order until one parses. Text such as "dd/MM/yyyy HH:mm:ss" keeps only its
    ''' date part, and the first format that matches wins.
    ''' </summary>
    Public Shared ReadOnly Property Data_Scadenza_Licenza As Date
        Get
            Dim bError As Boolean = False

            Dim strA As String
            Dim di As Date
            Try

                ' IfNull is applied to the stored text before decryption, so a missing key
                ' decrypts an empty string.
                strA = Cry.DecryptData(IfNull(CR.LeggiValoreConfig("Data_Scadenza_Licenza"), ""))
                ' GetStringa returns everything before the first space, or the whole string when
                ' there is no space.
                strA = GetStringa(strA, " ")

                ' When the text is empty, or no format below matches, di keeps its default value
                ' of Date.MinValue and that value is returned.
                If strA <> "" Then
                    Try
                        ' Day-first is tried first, so text valid in both layouts is read as
                        ' day/month: "03/04" becomes day 3 of month 4, not March 4.
                        di = Date.ParseExact(strA, "dd/MM/yyyy", CultureInfo.InvariantCulture)
                    Catch
                        bError = True
                    End Try

                    ' Check si MM/dd/yyyy
                    If bError Then
                        Try
                            di = Date.ParseExact(strA, "MM/dd/yyyy", CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            bError = True
                        End Try
                    End If

                    ' Check si yyyy-MM-dd
                    If bError Then
                        Try
                            di = Date.ParseExact(strA, "yyyy-MM-dd", CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            bError = True
                        End Try
                    End If

                    ' Check si dd.MM.yyyy
                    If bError Then
                        Try
                            di = Date.ParseExact(strA, "dd.MM.yyyy", CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            bError = True
                        End Try
                    End If

                    ' Check si M/d/yyyy
                    If bError Then
                        Try
                            di = Date.ParseExact(strA, "M/d/yyyy", CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            bError = True
                        End Try
                    End If

                    ' Check si d/M/yyyy
                    If bError Then
                        Try
                            di = Date.ParseExact(strA, "d/M/yyyy", CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            bError = True
                        End Try
                    End If

                    ' Check dd/MM/yy
                    If bError Then
                        Try
                            di = Date.ParseExact(strA, "dd/MM/yy", CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            bError = True
                        End Try
                    End If
                End If

                ' ParseExact results have Kind Unspecified, so ToUniversalTime treats them as
                ' local time and shifts them by the local offset. In zones east of UTC, a midnight
                ' value therefore moves to the previous day.
                Return di.ToUniversalTime

            Catch ex As Exception
                ' Only exceptions outside the inner Try blocks reach here, such as a failure
                ' reading the config or decrypting the text. Parse failures never do.
                ScriviLogEx(Traduzioni.Traduci("glo.errorlettxml.bs", LinguaAttiva) & " " & ex.ToString())
                ' Returns a fixed sentinel in the year 1900, which is distinct from the
                ' Date.MinValue returned for empty or unparseable text.
                Return New DateTime(1900, 1, 1)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Here IfNull wraps the stored text before decryption, the opposite order to Fornitore, and
    ''' any decryption error yields an empty string.
    ''' </summary>
    Public Shared Property TipoLicenza As String
        Get
            Dim s As String
            Try
                s = Cry.DecryptData(IfNull(CR.LeggiValoreConfig("TipoLicenza"), ""))
            Catch ex As Exception
                s = String.Empty
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("TipoLicenza", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' The server name is stored encrypted with Cry; a missing key decrypts an empty string, and
    ''' any exception returns an empty string.
    ''' </summary>
    Public Shared Property Server As String
        Get
            Dim s As String
            Try
                s = Cry.DecryptData(IfNull(CR.LeggiValoreConfig("Server"), ""))
            Catch ex As Exception
                s = String.Empty
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("Server", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' The fallback "1" is raw text that is then decrypted, not a plain result. On an exception the
    ''' Integer 0 is converted implicitly, so the property returns "0".
    ''' </summary>
    Public Shared Property QLicenza As String
        Get
            Dim s As String
            Try
                s = Cry.DecryptData(IfNull(CR.LeggiValoreConfig("QLicenza"), "1"))
            Catch ex As Exception
                s = 0
            End Try
            Return s
        End Get
        Set(value As String)
            value = Cry.EncryptData(value)
            CR.SalvaConfig("QLicenza", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Returned exactly as LeggiValoreConfig gives it, with no IfNull fallback.
    ''' </summary>
    Public Shared Property DataSource As String
        Get
            Return CR.LeggiValoreConfig("DataSource")
        End Get
        Set(value As String)
            CR.SalvaConfig("DataSource", value)
        End Set
    End Property
    ''' <summary>
    ''' This and the Boolean config.xml properties below share one pattern: a missing or empty key
    ''' gives the fallback text, and any other text that CBool cannot parse throws to the caller.
    ''' </summary>
    Public Shared Property TipoLog As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("TipoLog"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("TipoLog", value.ToString)
        End Set
    End Property
    Public Shared Property IsCloud As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("IsCloud"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("IsCloud", value.ToString)
        End Set
    End Property
    Public Shared Property SoloAdmin As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("SoloAdmin"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("SoloAdmin", value.ToString)
        End Set
    End Property

    ''' <summary>
    ''' Falls back to the running assembly's product version when the key is missing.
    ''' </summary>
    Public Shared Property VersioneCloud As String
        Get
            Return IfNull(CR.LeggiValoreConfig("VersioneCloud"), Application.ProductVersion)
        End Get
        Set(value As String)
            CR.SalvaConfig("VersioneCloud", value.ToString)
        End Set
    End Property
    Public Shared Property AdminSysLog As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("AdminSysLog"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("AdminSysLog", value.ToString)
        End Set
    End Property
    ''' <summary>
    ''' Unlike its neighbours, this value comes from dtConfig through LeggiValoreConfigDB, not from
    ''' config.xml.
    ''' </summary>
    Public Shared ReadOnly Property ScanInfo As Boolean
        Get
            Return CBool(IfNull(LeggiValoreConfigDB("ScanInfo"), "False"))
        End Get
    End Property
    Public Shared ReadOnly Property StandAlone As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("StandAlone"), "True"))
        End Get
    End Property
    ''' <summary>
    ''' The default depends on StandAlone: "1" when it is True, "2" otherwise. A stored value always
    ''' wins, so with both keys missing the result is 1.
    ''' </summary>
    Public Shared Property TipoInstall As Byte
        Get
            Dim val As String = "1"
            If Not StandAlone Then val = "2"
            Return CByte(IfNull(CR.LeggiValoreConfig("TipoInstall"), val))
        End Get
        Set(value As Byte)
            CR.SalvaConfig("TipoInstall", value.ToString)
        End Set
    End Property
    Public Shared Property VersioneApp As String
        Get
            Return IfNull(CR.LeggiValoreConfig("VersioneApp"), "1.0")
        End Get
        Set(value As String)
            CR.SalvaConfig("VersioneApp", value)
        End Set
    End Property

    Public Shared Property Catalogo As String
        Get
            Return CR.LeggiValoreConfig("Catalogo")
        End Get
        Set(value As String)
            CR.SalvaConfig("Catalogo", value)
        End Set
    End Property

    Public Shared Property WizFinito As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("WizFinito"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("WizFinito", value.ToString)
        End Set
    End Property
    Public Shared Property AttivaRT As Boolean
        Get
            Return CBool(IfNull(CR.LeggiValoreConfig("AttivaRT"), "False"))
        End Get
        Set(value As Boolean)
            CR.SalvaConfig("AttivaRT", value.ToString)
        End Set
    End Property

    ''' <summary>
    ''' On the first read, a missing key or a value still equal to the built-in default is written
    ''' back encrypted. The value is then read again and decrypted. From then on the stored text is
    ''' cipher text, so the rewrite does not repeat.
    ''' </summary>
    Public Shared Property PasswordDB As String
        Get
            Dim vs As String = IfNull(CR.LeggiValoreConfig("PasswordDB"), "<DB_PASSWORD>")
            If vs = "<DB_PASSWORD>" Then CR.SalvaConfig("PasswordDB", Cry.EncryptData(vs))
            Return Cry.DecryptData(IfNull(CR.LeggiValoreConfig("PasswordDB"), "<DB_PASSWORD>"))
        End Get
        Set(value As String)
            CR.SalvaConfig("PasswordDB", Cry.EncryptData(value))
        End Set
    End Property
    ''' <summary>
    ''' Same migration as PasswordDB: the "utente" default is saved encrypted on the first read,
    ''' then read back and decrypted.
    ''' </summary>
    Public Shared Property UsernameDB As String
        Get
            Dim vs As String = IfNull(CR.LeggiValoreConfig("UsernameDB"), "utente")
            If vs = "utente" Then CR.SalvaConfig("UsernameDB", Cry.EncryptData(vs))
            Return Cry.DecryptData(IfNull(CR.LeggiValoreConfig("UsernameDB"), "utente"))
        End Get
        Set(value As String)
            CR.SalvaConfig("UsernameDB", Cry.EncryptData(value))
        End Set
    End Property
    ''' <summary>
    ''' Falls back to "WXI" when the key is missing or empty.
    ''' </summary>
    Public Shared Property SkinUtente As String
        Get
            Return IfNull(CR.LeggiValoreConfig("SkinUtente"), "WXI")
        End Get
        Set(value As String)
            CR.SalvaConfig("SkinUtente", value)
        End Set
    End Property
    ''' <summary>
    ''' This and the other database-side properties rely on LeggiValoreConfigDB, which never throws
    ''' and returns "" for a missing key. IfNull then supplies the default, and the Try catches only
    ''' CBool or CInt conversion errors.
    ''' </summary>
    Friend Shared ReadOnly Property NomeCompletoDns As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("NOMECOMPLETO"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    ''' <summary>
    ''' IfNull takes a String, so today's date is converted to text and parsed back by CDate under
    ''' the current culture. A missing key therefore yields today at midnight.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoLog As Date
        Get
            ''Ultimo giorno di modifica archiviato
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_LOG"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_FILE: a missing key or an unparseable value
    ''' gives today at midnight.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoFile As Date
        Get
            ''Ultimo giorno di modifica archiviato
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_FILE"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_USB.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoUsb As Date
        Get
            ''Ultimo giorno di modifica archiviato
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_USB"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_SQL.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoSql As Date
        Get
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_SQL"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_TRACK.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoTrack As Date
        Get
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_TRACK"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_MACCHINA.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoMacchina As Date
        Get
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_MACCHINA"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_SOFTWARE.
    ''' </summary>
    Friend Shared ReadOnly Property UltimoSoftware As Date
        Get
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_SOFTWARE"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same fallback as UltimoLog, read from ULTIMO_FAIL.
    ''' </summary>
    Friend Shared ReadOnly Property Ultimofail As Date
        Get
            Try
                Return CDate(IfNull(LeggiValoreConfigDB("ULTIMO_FAIL"), Date.Now.Date))
            Catch ex As Exception
                Return Date.Now.Date
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read from the key ESCLUDI4648; a missing key or a non-Boolean value gives False.
    ''' </summary>
    Friend Shared ReadOnly Property EscludiNas As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("ESCLUDI4648"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' There is no IfNull here, so a missing key gives "", CBool("") throws, and the Catch returns
    ''' False. The outcome matches a default of False, reached through the exception.
    ''' </summary>
    Friend Shared ReadOnly Property GeneraPDF As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("GENERA_PDF"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property OnlyAdmin As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("ONLYADMIN"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AccessCloud(cServer As String) As String
        Get
            Return CryCloud.DecryptData("")
        End Get
    End Property
    ''' <summary>
    ''' Converts QLicenza with CInt; no Try is present, so non-numeric license text throws to the
    ''' caller.
    ''' </summary>
    Friend Shared ReadOnly Property QMacchine As Integer
        Get
            Return CInt(QLicenza)
        End Get
    End Property
    ''' <summary>
    ''' Sums NumberOfCores across every Win32_Processor instance returned by WMI and doubles the
    ''' total. Two processors with 8 cores each give 16, so the result is 32. WMI is queried on
    ''' every read, and a WMI failure propagates to the caller.
    ''' </summary>
    Friend Shared ReadOnly Property QTask As Integer
        Get
            Dim Q As Integer = 0
            For Each pr In New ManagementObjectSearcher("Select * from Win32_Processor").Get()
                Q += Int32.Parse(pr("NumberOfCores").ToString())
            Next

            ' If WMI reports no cores the count is taken as 4, so the result is never below 8.
            If Q = 0 Then Q = 4

            Return Q * 2

        End Get
    End Property
    Friend Shared ReadOnly Property SystrayInizio As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("SYSTRAYINIZIO"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A missing key gives 0, and so does a non-numeric value.
    ''' </summary>
    Friend Shared ReadOnly Property NumeroPagine As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("NUMEROPAGINE"), "0"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property KeyCompare As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("KEY"), "0"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Like GeneraPDF, a missing key reaches False only through the CBool exception. The Abilita
    ''' and Attiva Boolean properties below without IfNull behave the same way.
    ''' </summary>
    Friend Shared ReadOnly Property Abilitaas400 As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVAAS400"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AbilitaAuditSql As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ABILITASQL"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AbilitaRT As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ABILITART"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AbilitaSysLog As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVASYSLOG"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AbilitaTracking As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ABILITATRACKING"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AbilitaUSB As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ABILITAUSB"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    ''' <summary>
    ''' A missing key gives 514, but a non-numeric value gives 0, not 514.
    ''' </summary>
    Friend Shared ReadOnly Property SysPorta As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("SYSPORTA"), "514"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' This port comes from config.xml under the key PortaRT, not from dtConfig. A missing key
    ''' gives 22422, a bad value gives 0, and the setter writes the number as text.
    ''' </summary>
    Friend Shared Property Portaclient As Integer
        Get
            Try
                Return CInt(IfNull(CR.LeggiValoreConfig("PortaRT"), "22422"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
        Set(value As Integer)
            CR.SalvaConfig("PortaRT", value.ToString)
        End Set
    End Property

    ''' <summary>
    ''' A missing key gives 25, while a non-numeric value gives 0.
    ''' </summary>
    Friend Shared ReadOnly Property MailPorta As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MAILPORTA"), "25"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Both a missing key and a bad value give 10.
    ''' </summary>
    Friend Shared ReadOnly Property GiorniAlert As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("GIORNI_ALERT"), "10"))
            Catch ex As Exception
                Return 10
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UpdatePDF As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("UPDATEPDF"), "0"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Both a missing key and a bad value give 6.
    ''' </summary>
    Friend Shared ReadOnly Property MesiAutoDelete As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MESIAUTODELETE"), "6"))
            Catch ex As Exception
                Return 6
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Read from MESIFILES; both a missing key and a bad value give 6.
    ''' </summary>
    Friend Shared ReadOnly Property MesiAutoFiles As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MESIFILES"), "6"))
            Catch ex As Exception
                Return 6
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The Integer fallback 0 becomes "0" through IfNull, so a missing key gives 0, while a
    ''' conversion error gives 1.
    ''' </summary>
    Friend Shared ReadOnly Property xThread As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MAXTHREAD"), 0))
            Catch ex As Exception
                Return 1
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Read from MAXPROCESSER, with the same split as xThread: a missing key gives 0 and a
    ''' conversion error gives 1.
    ''' </summary>
    Friend Shared ReadOnly Property pThread As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MAXPROCESSER"), 0))
            Catch ex As Exception
                Return 1
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property NumeroRighe As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("NUMERORIGHE"), "0"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Both a missing key and a bad value give True.
    ''' </summary>
    Friend Shared ReadOnly Property AutoReload As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("AUTORELOAD"), "True"))
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AutoDelete As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("AUTODELETE"), "False"))
            Catch ex As Exception
            End Try
        End Get
    End Property
    ''' <summary>
    ''' A missing key gives True, but a value that is not a Boolean gives False.
    ''' </summary>
    Friend Shared ReadOnly Property AutoFiles As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("AUTOFILES"), "True"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Read from PREVIEW, with the same split as AutoFiles: a missing key gives True and a bad
    ''' value gives False.
    ''' </summary>
    Friend Shared ReadOnly Property AutoPreview As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("PREVIEW"), "True"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UsaFTP As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("USAFTP"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UserID As String
        Get
            Try
                Return IfNull(LeggiValoreConfigDB("USERID"), "")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UserFTP As String
        Get
            Try
                Return IfNull(LeggiValoreConfigDB("USERFTP"), "")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    ''' <summary>
    ''' A missing key gives False, but a value that fails CBool gives True.
    ''' </summary>
    Friend Shared ReadOnly Property InitPing As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("INITPING"), "false"))
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Fixed at False; dtConfig is not consulted.
    ''' </summary>
    Friend Shared ReadOnly Property MultiScan As Boolean
        Get
            Return False
        End Get
    End Property
    Friend Shared ReadOnly Property CriptaFile As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("CRIPTAFILE"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property XmlMensile As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("XMLMENSILE"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property PathXml2 As String
        Get
            Try
                Return IfNull(LeggiValoreConfigDB("PATHXML"), "")
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property
    ''' <summary>
    ''' A missing key gives True, but a value that is not a Boolean gives False.
    ''' </summary>
    Friend Shared ReadOnly Property UsaProxy As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("USAPROXY"), "True"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UsaManuale As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("USAMANUALE"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AutoUser As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("AUTOUSER"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returned as stored. LeggiValoreConfigDB already gives "" for a missing key, so no IfNull is
    ''' needed; the same holds for the plain text properties below.
    ''' </summary>
    Friend Shared ReadOnly Property ProxyAddress As String
        Get
            Try
                Return LeggiValoreConfigDB("PROXYINDIRIZZO")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property ProxyUser As String
        Get
            Try
                Return LeggiValoreConfigDB("PROXYUSER")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Stored encrypted in dtConfig and decrypted with Cry; any failure returns an empty string.
    ''' </summary>
    Friend Shared ReadOnly Property ProxyPws As String
        Get
            Try
                Return Cry.DecryptData(LeggiValoreConfigDB("PROXYPWS")).ToString
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property PathReport As String
        Get
            Try
                Return LeggiValoreConfigDB("PATH_REPORT")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property PathPDF As String
        Get
            Try
                Return LeggiValoreConfigDB("PATH_PDF")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property Dominio As String
        Get
            Try
                Return LeggiValoreConfigDB("DOMINIO")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    ''' <summary>
    ''' A missing key gives "", CBool throws, and the Catch returns True. Unlike most of its
    ''' neighbours, this one therefore defaults to True.
    ''' </summary>
    Friend Shared ReadOnly Property CancellaLog As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("CANCELLA_LOG"))
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AuthMail As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("AUTHMAIL"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UsaSSL As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("USASSL"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property UsaTLS As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("USATLS"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property VersioneDB As String
        Get
            'Se nn valorizzato vuoto
            Return LeggiValoreConfigDB("VERSIONEDB")
        End Get
    End Property

    ''' <summary>
    ''' Decrypted with Cry like ProxyPws, and an empty string is returned on failure.
    ''' </summary>
    Friend Shared ReadOnly Property PasswordPDF As String
        Get
            Try
                Return Cry.DecryptData(LeggiValoreConfigDB("PASSWORDPDF"))
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AttivaSysLog As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("SYSLOG"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property SysSoloAccess As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("SYSACCESS"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property IsDebug As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ISDEBUG"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AutoThread As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("AUTOTHREAD"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AutoXml As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("AUTOXML"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AttivaFiles As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVAFILES"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AttivaAs400 As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("IMPORTAAS400"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property PathAS400 As String
        Get
            Try
                Return LeggiValoreConfigDB("PATHAS400")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AttivaFileMaker As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVAFILEMAKER"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property PathFILEMAKER As String
        Get
            Try
                Return LeggiValoreConfigDB("PATHFILEMAKER")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AttivaAuditSql As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVAAUDITSQL"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property PathAuditSql As String
        Get
            Try
                Return LeggiValoreConfigDB("PATHAUDITSQL")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AttivaVMS As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("IMPORTAVMS"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property PathVMS As String
        Get
            Try
                Return LeggiValoreConfigDB("PATHVMS")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property AttivaXML As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("IMPORTAXML"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Both a missing key and a bad value give 15.
    ''' </summary>
    Friend Shared ReadOnly Property MinutiXML As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MINUTIXML"), "15"))
            Catch ex As Exception
                Return 15
            End Try

        End Get
    End Property
    Friend Shared ReadOnly Property AttivaClient As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVACLIENT"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Uses IfNull with an empty fallback, so the result equals the plain LeggiValoreConfigDB
    ''' value.
    ''' </summary>
    Friend Shared ReadOnly Property PathClient As String
        Get
            Try
                Return IfNull(LeggiValoreConfigDB("PATHCLIENT"), "")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property AttivaCripto As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ATTIVACRIPTO"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property IsBusy As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("ISBUSY"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Friend Shared ReadOnly Property ScanUser As String
        Get
            Try
                Return LeggiValoreConfigDB("SCANUSER")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Decrypted with Cry, and an empty string is returned on failure.
    ''' </summary>
    Friend Shared ReadOnly Property ScanPws As String
        Get
            Try
                Return Cry.DecryptData(LeggiValoreConfigDB("SCANPWS"))
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property ServerCloud As String
        Get
            Return "<CLOUD_SERVER_ID>"
        End Get
    End Property
    Friend Shared ReadOnly Property UserCloud As String
        Get
            Try
                Return LeggiValoreConfigDB("USERCLOUD")
            Catch ex As Exception
                Return String.Empty
            End Try

        End Get

    End Property
    ''' <summary>
    ''' Decrypted with Cry, and an empty string is returned on failure.
    ''' </summary>
    Friend Shared ReadOnly Property PassCloud As String
        Get
            Try
                Return Cry.DecryptData(LeggiValoreConfigDB("PASSCLOUD"))
            Catch ex As Exception
                Return String.Empty
            End Try

        End Get
    End Property
    Friend Shared ReadOnly Property DiscoverIP As Boolean
        Get
            Try
                Return CBool(IfNull(LeggiValoreConfigDB("DISCOVER_IP"), "False"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returned as raw text; nothing here checks that it is an IP address or that it comes before
    ''' IpStop.
    ''' </summary>
    Friend Shared ReadOnly Property IpStart As String
        Get
            Try
                Return LeggiValoreConfigDB("IPSTART")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    Friend Shared ReadOnly Property IpStop As String
        Get
            Try
                Return LeggiValoreConfigDB("IPSTOP")
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Both a missing key and a bad value give 0.
    ''' </summary>
    Friend Shared ReadOnly Property xMaxTimeOut As Integer
        Get
            Try
                Return CInt(IfNull(LeggiValoreConfigDB("MAXTIMEOUT"), "0"))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Public, unlike the Friend properties around it. A missing key reaches False through the
    ''' CBool exception.
    ''' </summary>
    Public Shared ReadOnly Property NotificaNuoviProgrammi As Boolean
        Get
            Try
                Return CBool(LeggiValoreConfigDB("NOTIFICANUOVI"))
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Holds the logged-in user's identity in shared fields, so there is one user per process.
    ''' LeggiPermessi reads IDUtente for its query and NomeUtente for its log message.
    ''' </summary>
    Friend NotInheritable Class Utente
        Private Shared m_IDUtente As Integer
        Private Shared m_Amministratore As Boolean
        Private Shared m_NomeUtente As String = String.Empty
        Private Shared m_UserMail As String = String.Empty

        Friend Shared Property IDUtente As Integer
            Get
                Return m_IDUtente
            End Get
            Set(value As Integer)
                m_IDUtente = value
            End Set
        End Property
        Friend Shared Property NomeUtente As String
            Get
                Return m_NomeUtente
            End Get
            Set(value As String)
                m_NomeUtente = value
            End Set
        End Property
        Friend Shared Property Amministratore As Boolean
            Get
                Return m_Amministratore
            End Get
            Set(value As Boolean)
                m_Amministratore = value
            End Set
        End Property
        Friend Shared Property UserMail As String
            Get
                Return m_UserMail
            End Get
            Set(value As String)
                m_UserMail = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' Looks up the TESTO of the first dtConfig row whose ID equals Chiave. Every failure path
    ''' returns "", whether dtConfig is Nothing, the key is missing, or Select throws. Each failure
    ''' is logged on every call, so callers never see an exception from here.
    ''' </summary>
    Friend Shared Function LeggiValoreConfigDB(Chiave As String) As String
        Dim tmp As String = String.Empty
        Try
            If dtConfig IsNot Nothing Then

                ' The key is wrapped in single quotes inside a DataTable filter expression. A key
                ' containing an apostrophe makes the filter invalid, and that exception is logged
                ' and "" returned.
                Dim rows As DataRow() = dtConfig.Select("ID = '" & Chiave & "'")
                If rows.Length > 0 Then
                    ' When several rows share the ID, only the first returned by Select is used.
                    tmp = rows(0)("TESTO").ToString
                Else
                    ScriviLogEx(Traduzioni.Traduci("common.config.chiave", m_LinguaAttiva) & Chiave)
                End If
            Else
                ScriviLogEx(Traduzioni.Traduci("common.config.table", m_LinguaAttiva))
            End If
        Catch ex As Exception
            ScriviLogEx(Traduzioni.Traduci("common.config.error", m_LinguaAttiva) & ex.Message)
        End Try
        Return tmp

    End Function
    ''' <summary>
    ''' Reads the whole file as UTF-8, decrypts it with CryXml, writes the plain XML to a temporary
    ''' file, and loads it into a new DataSet. The temporary file is deleted once the DataSet has
    ''' been read.
    ''' </summary>
    Public Shared Function DeCriptaDsPna(fn As String) As DataSet
        Dim re As StreamReader = New StreamReader(fn, Encoding.UTF8)
        Dim strin As String = re.ReadToEnd()
        re.Close()
        re.Dispose()

        Dim tmFile As String = Path.GetTempFileName
        Dim wr As StreamWriter = New StreamWriter(tmFile)
        wr.Write(CryXml.DecryptData(strin))
        ' The writer must be closed before ReadXml, otherwise buffered text may not have reached
        ' the file yet.
        wr.Close()
        wr.Dispose()

        Dim dsImporta As DataSet = New DataSet()
        dsImporta.ReadXml(tmFile)
        File.Delete(tmFile)
        Return dsImporta
    End Function
    ''' <summary>
    ''' Treats Nothing, DBNull and any value whose ToString is empty as missing. Whitespace is not
    ''' treated as empty, so " " is returned as it is. The result is always a String, so callers
    ''' convert numeric or Boolean fallbacks afterwards.
    ''' </summary>
    Public Shared Function IfNull(valore As Object, Optional valorenull As String = "") As String
        If valore Is Nothing OrElse valore Is DBNull.Value OrElse valore.ToString = String.Empty Then

            Return valorenull
        Else
            Return valore.ToString
        End If
    End Function
    ''' <summary>
    ''' False for Nothing, DBNull, blank or whitespace text, and text that is exactly "0". The "0"
    ''' check does not trim, so " 0 " gives True.
    ''' </summary>
    Public Shared Function EsisteTXT(txt As Object) As Boolean
        If txt Is Nothing OrElse txt Is DBNull.Value OrElse txt.ToString.Trim.Length = 0 OrElse txt.ToString = "0" Then
            EsisteTXT = False
        Else
            EsisteTXT = True
        End If
    End Function
    ''' <summary>
    ''' Returns the text before the first occurrence of the one-character separator FinoA, or the
    ''' whole text when the separator is absent. For example, ("ab cd", " ") gives "ab", and ("abc",
    ''' " ") gives "abc". An empty testo or FinoA gives "".
    ''' </summary>
    Public Shared Function GetStringa(testo As String, FinoA As String) As String
        Dim c As Integer
        Dim pos As Integer

        If testo = "" Then
            GetStringa = ""
            Exit Function
        End If
        If FinoA = "" Then
            GetStringa = ""
            Exit Function
        End If
        pos = 1
        c = Len(testo)
        Dim lett As String
        ' lett is loaded before the loop so that a separator in the first position ends it at
        ' once: (" x", " ") returns "".
        lett = Mid(testo, pos, 1)
        Dim risultato As String
        risultato = ""
        ' Each pass reads the character at pos, then appends it and advances only when it is not
        ' the separator. Reaching the separator makes the next test true, and running past the end
        ' stops on pos > c.
        Do Until (pos > c) Or (lett = FinoA)
            lett = Mid(testo, pos, 1)
            If lett <> FinoA Then
                risultato = risultato + lett
                pos = pos + 1
            End If
        Loop
        Return risultato
    End Function
    ''' <summary>
    ''' Walks backwards from the last character, prepending each one, until it reaches FinoA. It
    ''' therefore returns the text after the last separator: ("C:\dir\file.txt", "\") gives
    ''' "file.txt".
    ''' </summary>
    Public Shared Function GetStringaLeft(testo As String, FinoA As String) As String
        Dim c As Integer
        Dim pos As Integer

        If testo = "" Then
            GetStringaLeft = ""
            Exit Function
        End If
        If FinoA = "" Then
            GetStringaLeft = ""
            Exit Function
        End If
        pos = 1
        c = Len(testo)
        Dim lett As String
        ' lett starts as the last character, so a string that ends with the separator returns ""
        ' without entering the loop.
        lett = Mid(testo, c, 1)
        Dim risultato As String
        risultato = ""
        Do Until (pos > c) Or (lett = FinoA)
            lett = Mid(testo, c, 1)
            If lett <> FinoA Then
                risultato = lett + risultato
                c = c - 1
            End If
        Loop
        Return risultato
    End Function

    ''' <summary>
    ''' Doubles single quotes for use inside an SQL string literal, turns every comma into a dot,
    ''' and trims the result. So "l'ora" becomes "l''ora" and "3,5" becomes "3.5", but "a, b" also
    ''' becomes "a. b". A Nothing input throws.
    ''' </summary>
    Public Shared Function PreparaStringaDB(inp As String) As String
        Return inp.Replace("'", "''").Replace(",", ".").Trim()
    End Function


    ''' <summary>
    ''' Returns the ix-th letter of a 21-letter alphabet, counting from 1: ix = 1 gives "A" and ix =
    ''' 10 gives "L". Mid throws when ix is 0 or less and returns "" when ix is above 21.
    ''' </summary>
    Public Shared Function CaricaLettere(ix As Integer) As String
        Return Mid("ABCDEFGHILMNOPQRSTUVZ", ix, 1)
    End Function

    Public Shared Sub ScriviAutoLog(testo As String, errX As String)
    End Sub

    ''' <summary>
    ''' Lowercase two-letter ISO code of the calling thread's culture; an it-IT thread gives "it".
    ''' </summary>
    Public Shared Function CercaLingua() As String
        Return Thread.CurrentThread.CurrentCulture.TwoLetterISOLanguageName.ToLower()
    End Function

    ''' <summary>
    ''' CreateSpecificCulture turns a neutral name such as "it" into a specific culture, and an
    ''' unknown name throws. Only the calling thread's formatting and UI cultures change.
    ''' </summary>
    Public Shared Sub ChangeLanguage(language As String)
        Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture(language)
        Thread.CurrentThread.CurrentUICulture = CultureInfo.CreateSpecificCulture(language)
    End Sub

    ''' <summary>
    ''' Appends one line, the current time in the current culture's default format followed by " - "
    ''' and the text, to regViewer.log in the startup folder. Exceptions from file access are not
    ''' caught here, so they reach callers, including the Catch blocks that call this method.
    ''' </summary>
    Public Shared Sub ScriviLogEx(exT As String)
        ' The lock serializes writers within this process only; another process writing the same
        ' file is not covered.
        SyncLock lock
            Dim filetmp As String = String.Format("{0}\regViewer.log", Application.StartupPath)

            If Not File.Exists(filetmp) Then
                Dim sw As StreamWriter = File.CreateText(filetmp)
                sw.Close()
                sw.Dispose()
            End If
            Dim riga As String = Date.Now.ToString() + " - " + exT

            File.AppendAllLines(filetmp, New String() {riga})
        End SyncLock
    End Sub


    ''' <summary>
    ''' Returns "*" when the user's only UTENTI_MACCHINA row has ID_MACCHINA 0. Otherwise it returns
    ''' the user's machine names, each in single quotes and joined with ", ", in the shape of an SQL
    ''' IN list. An empty string means no machines or an error.
    ''' </summary>
    Public Shared Function PrendiMacchinePerUtente(idUtente As Integer) As String
        Dim numMacchine As Integer?
        Try

            ' numMacchine stays Nothing unless some row has ID_MACCHINA 0.
            numMacchine = Nothing
            Dim NumeroRecord As Integer = 0
            Dim listaMacchinePerUtente As New List(Of String)

            'Verifica il record UM è 0 allora include tutte le macchine
            Dim sSqlNumrow As String = "SELECT ID_MACCHINA FROM UTENTI_MACCHINA WHERE ID_UTENTE = " & idUtente
            Dim cp As ClientPipe = New ClientPipe()
            cp.SendRequest("dbconfig", sSqlNumrow)
            Dim dtn As DataTable = cp.dt
            Dim drn As DataRow

            If dtn IsNot Nothing AndAlso dtn.Rows.Count > 0 Then
                For Each drn In dtn.Rows
                    NumeroRecord += 1
                    Dim vi As Integer = Convert.ToInt32(drn("ID_MACCHINA"))
                    If vi = 0 Then
                        numMacchine = 0
                    End If
                Next
            Else
                Console.WriteLine("Nessun record trovato per l'utente specificato.")
            End If

            ' With numMacchine still Nothing, the comparison yields a null Boolean, which If
            ' treats as False. So rows {0} return "*", while rows {0, 5} fail the NumeroRecord = 1
            ' test and go on to the name query.
            If NumeroRecord = 1 AndAlso numMacchine = 0 Then
                ' Tutte le macchine
                Return "*"
            End If

            ' The join keeps only the UTENTI_MACCHINA rows that match a MACCHINE.ID, so rows {3,
            ' 7} give their two names in the form "'A', 'B'".
            Dim sSql As String = "SELECT M.NOME FROM MACCHINE M" &
                             " INNER JOIN UTENTI_MACCHINA UM ON M.ID = UM.ID_MACCHINA" &
                             " WHERE UM.ID_UTENTE = " & idUtente

            Dim cpm As ClientPipe = New ClientPipe()
            cpm.SendRequest("dbconfig", sSql)
            Dim dtm As DataTable = cpm.dt
            Dim drm As DataRow

            If dtm IsNot Nothing AndAlso dtm.Rows.Count > 0 Then
                For Each drm In dtm.Rows
                    ' Names are quoted but not passed through PreparaStringaDB, so an apostrophe
                    ' in a name goes into the list unchanged.
                    listaMacchinePerUtente.Add("'" & drm("NOME").ToString & "'")
                Next
            Else
                Console.WriteLine("Nessuna macchina trovata per l'utente specificato.")
            End If

            ' String.Join on an empty list gives "", the same value returned after an error.
            Return String.Join(", ", listaMacchinePerUtente)

        Catch ex As Exception
            ScriviLogEx("PrendiMacchinePerUtente - " & ex.Message)
        End Try

        ' Reached only after an exception, because every path through the Try returns before the
        ' end.
        Return String.Empty

    End Function

End Class
