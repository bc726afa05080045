Imports System.IO
Imports System.IO.Pipes
Imports Blog.Localizer.Traduzioni
Imports DevExpress.XtraEditors.Controls
Imports VistaDB
Imports VistaDB.Provider

''' <summary>
''' Login window that checks whether the named pipe on the configured server answers, then
''' authenticates a user against the UTENTI table through ClientPipe requests. The constructor sets
''' the active language first, because every label, tooltip and status message is translated with
''' it, and then runs the pipe test that sets the server checkbox. Accedi runs from the login button
''' or from Enter in the password box. On a match it fills the shared Utente fields, loads the
''' user's machine selection and permissions, opens FrmGestione and hides this form; with no server
''' name it opens FrmConfig instead.
''' </summary>
Public Class FrmLogin
    Public Sub New()

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        m_LinguaAttiva = LinguaAttiva

        Me.Text = "BusinessLog Viewer" & " - " & System.Windows.Forms.Application.ProductVersion
        BtnAnnulla.Text = Traduci("login.barannulla", m_LinguaAttiva)

        TextServer.ToolTip = Traduci("login.server", m_LinguaAttiva)
        ' The pipe test runs inside the constructor, so building the form can wait up to the
        ' 10-second connect timeout when the server does not answer.
        ckServer.Checked = TestConnessionePipe()


    End Sub

    ''' <summary>
    ''' TextServer shows each stage in turn, ending on a success text or an error text. Each failure
    ''' is turned into False rather than thrown, and every error message carries the server name and
    ''' the exception text.
    ''' </summary>
    Public Function TestConnessionePipe() As Boolean
        TestConnessionePipe = False
        Try
            Using pipeClient As New NamedPipeClientStream(m_Server, "BusinessLogPipe", PipeDirection.InOut)
                TextServer.Text = Traduci("pipe.connect.server", m_LinguaAttiva) & m_Server
                pipeClient.Connect(10000) ' Timeout di 10 secondi
                TextServer.Text = Traduci("pipe.connect", m_LinguaAttiva)
                If pipeClient.IsConnected Then
                    TextServer.Text = Traduci("pipe.connect.success", m_LinguaAttiva)
                    Return True

                Else
                    TextServer.Text = Traduci("pipe.connect.error", m_LinguaAttiva)
                    Return False


                End If
            End Using
        Catch ex As UnauthorizedAccessException
            TextServer.Text = Traduci("pipe.error.deny", m_LinguaAttiva) & m_Server & " " & ex.Message
            Return False
        Catch ex As TimeoutException
            TextServer.Text = Traduci("pipe.error.timeout", m_LinguaAttiva) & m_Server & " " & ex.Message
            Return False
        Catch ex As IOException
            TextServer.Text = Traduci("pipe.error.io", m_LinguaAttiva) & m_Server & " " & ex.Message
            Return False
        Catch ex As Exception
            TextServer.Text = Traduci("pipe.error.generic", m_LinguaAttiva) & m_Server & " " & ex.Message
            Return False

        End Try


    End Function
    ''' <summary>
    ''' Shared and independent of the form's controls. dtConfig is replaced only when the query
    ''' returns at least one row, so on an empty result or an error the previous table stays and
    ''' only a log line is written.
    ''' </summary>
    Public Shared Sub CaricaConfigDaDB()
        Try

            Dim sql As String
            Dim clientPipeConfig As ClientPipe
            sql = "SELECT * FROM CONFIG"
            clientPipeConfig = New ClientPipe()
            clientPipeConfig.SendRequest("dbconfig", sql)
            If clientPipeConfig.dt IsNot Nothing AndAlso clientPipeConfig.dt.Rows.Count > 0 Then
                dtConfig = clientPipeConfig.dt
            Else
                ScriviLogEx(Traduci("viewer.config.nessundato", m_LinguaAttiva))
            End If
        Catch ex As Exception
            ScriviLogEx(Traduci("viewer.load.error", m_LinguaAttiva) & ex.Message)
        End Try
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs)

        Accedi()

    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs)

        Close()

    End Sub
    Private Sub Accedi()
        Try

            Dim sql As String
            Dim pws As String
            Dim testo As String
            Dim clientPipeUtenti As ClientPipe
            Dim par1 As VistaDBParameter
            Dim par2 As VistaDBParameter
            Dim r As DataRow
            Dim accesso As Boolean
            Dim frmGestione As FrmGestione

            pws = txtPws.Text.Trim()
            testo = txtUser.Text.Trim()
            accesso = False

            ' An empty server name skips authentication entirely and opens the configuration
            ' dialog so a server can be set.
            If m_Server <> "" Then
                ' Esegui la validazione
                If DxVPLogin.Validate() Then
                    ' The stored PWS column is compared with the encrypted form of the trimmed
                    ' password, so the first query matches only users whose saved value is the
                    ' ciphertext.
                    Dim pwscry = Cry.EncryptData(pws)
                    sql = "SELECT * FROM UTENTI WHERE ATTIVO = 1 AND TESTO = @TESTO AND PWS = @PWS"
                    par1 = New VistaDBParameter("@TESTO", VistaDBType.NVarChar) With {.Value = testo}
                    par2 = New VistaDBParameter("@PWS", VistaDBType.NVarChar) With {.Value = pwscry}
                    clientPipeUtenti = New ClientPipe()
                    clientPipeUtenti.SendRequest("dbconfig", sql, par1, par2)
                    ' If the encrypted lookup finds nothing, the same query is sent again with the
                    ' typed text itself as PWS, reusing par1 for the user name.
                    If clientPipeUtenti.dt Is Nothing OrElse clientPipeUtenti.dt.Rows.Count = 0 Then
                        'controllo se ha inserito direttamente la password in chiaro
                        sql = "SELECT * FROM UTENTI WHERE ATTIVO = 1 AND TESTO = @TESTO AND PWS = @PWS"
                        par2.Value = pws
                        clientPipeUtenti.SendRequest("dbconfig", sql, par1, par2)
                        'il valore cifrato salvato non vale come password in chiaro
                        Try
                            ' If the typed text decrypts without an exception, it is a ciphertext
                            ' rather than a plain password, so the result is discarded and the
                            ' login fails. If decryption throws, the result of the second query is
                            ' kept.
                            Cry.DecryptData(pws)
                            clientPipeUtenti.dt = Nothing
                        Catch ex As Exception
                        End Try
                    End If

                    ' Only the first matching row is used; additional rows for the same user name
                    ' are ignored.
                    If clientPipeUtenti.dt IsNot Nothing AndAlso clientPipeUtenti.dt.Rows.Count > 0 Then

                        'l utente è riconosciuto, carico i dati di Login
                        r = clientPipeUtenti.dt.Rows(0)
                        accesso = True

                        ScriviLogEx(Traduci("login.accesso", m_LinguaAttiva) & testo)

                        Utente.NomeUtente = r.Item("TESTO").ToString.Trim
                        ' CBool and CInt throw on a DBNull or non-numeric value, which ends in the
                        ' outer handler's "login.noaccess" message instead of a partial login.
                        Utente.Amministratore = CBool(r.Item("AMMINISTRATORE"))
                        Utente.UserMail = IfNull(r.Item("EMAIL").ToString, "")
                        Utente.IDUtente = CInt(r.Item("ID").ToString.Trim)

                        ' Must come after IDUtente is set, because the machine selection is looked
                        ' up by that ID, and it runs before the permissions are read.
                        m_StringaSelezione = PrendiMacchinePerUtente(Utente.IDUtente)

                        LeggiPermessi()

                        ' After a successful login, cancel is disabled and the password box is
                        ' cleared before this form is hidden.
                        BtnAnnulla.Enabled = False
                        txtPws.Text = ""

                    Else
                        System.Windows.Forms.MessageBox.Show(Traduci("login.pwserr", m_LinguaAttiva))
                        txtPws.Text = ""
                    End If

                    If accesso = True Then
                        frmGestione = New FrmGestione()
                        frmGestione.Show()
                        Hide()
                    End If
                End If
            Else
                MessageBox.Show(Traduci("viewer.server.nonraggiungibile", m_LinguaAttiva))
                Dim cfg As New FrmConfig
                cfg.ShowDialog()
                cfg.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(Traduci("login.noaccess", m_LinguaAttiva) & " " & ex.Message)
            ScriviLogEx(Traduci("login.noaccess", m_LinguaAttiva) & " " & ex.Message)
        End Try
    End Sub
    Private Sub AggiornaConnessioni()

    End Sub
    Private Sub FrmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If logo2.dat is present in the working directory, it replaces logo.dat there. The old
        ' file is deleted first because File.Move fails when the target already exists.
        Dim outFilePath As String = Directory.GetCurrentDirectory & "\" & "logo.dat"
        Dim outFile2Path As String = Directory.GetCurrentDirectory & "\" & "logo2.dat"
        If File.Exists(outFile2Path) = True Then
            File.Delete(outFilePath)
            File.Move(outFile2Path, outFilePath)
        End If

    End Sub

    Private Sub txtPws_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPws.KeyDown
        ' Enter starts a login only when both boxes are non-empty. The check uses the untrimmed
        ' text, so a box holding only spaces still passes.
        If e.KeyCode = Keys.Enter And txtPws.Text <> "" And txtUser.Text <> "" Then
            Accedi()

        End If
    End Sub

    Private Sub IlMioIDToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Try

            Dim tempID As String = String.Empty

            tempID = UtenteBlog
            If tempID <> "" Then
                System.Windows.Forms.MessageBox.Show(Traduci("login.messagebox.id", m_LinguaAttiva) & " : " & tempID)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub FrmLogin_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub BtnAccedi_Click(sender As Object, e As EventArgs) Handles BtnAccedi.Click
        Accedi()

    End Sub

    Private Sub BtnAnnulla_Click(sender As Object, e As EventArgs) Handles BtnAnnulla.Click
        ' Ends the whole application, not just this form.
        Application.Exit()

    End Sub

    Private Sub TextServer_EditValueChanged(sender As Object, e As EventArgs) Handles TextServer.EditValueChanged


    End Sub

    Private Sub TextServer_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextServer.ButtonClick

        Dim FrmC As FrmConfig


        ' A button tagged "DOWN" starts the interactive update and shows any exception in a
        ' message box. Any other button opens the configuration dialog modally and disposes it
        ' once it closes.
        If e.Button.Tag = "DOWN" Then
            Try
                UpLife.UpdateInteractive(Me, Kjs.AppLife.Update.Controller.ErrorDisplayLevel.ShowExceptionMessage)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Else

            FrmC = New FrmConfig
            FrmC.ShowDialog()
            FrmC.Dispose()

        End If
    End Sub
End Class
