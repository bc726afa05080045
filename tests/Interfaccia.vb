Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Runs the forms of the tests on one thread with its message loop, as the program does, so
''' background loads complete and modal windows run. Message boxes are closed as they appear and
''' their text kept in Messaggi; Quando handles another window that opens modally.
''' </summary>
Public NotInheritable Class Interfaccia

    Private Shared host As Form
    Private Shared ReadOnly avviata As New Lazy(Of Boolean)(AddressOf Avvia)
    Private Shared ReadOnly gestori As New List(Of Func(Of Form, Boolean))

    Public Shared ReadOnly Messaggi As New List(Of String)

    Private Shared Function Avvia() As Boolean
        Dim pronto As New ManualResetEventSlim()
        Dim t As New Thread(
            Sub()
                host = New Form()
                Dim handle As IntPtr = host.Handle
                Dim timer As New Windows.Forms.Timer() With {.Interval = 100}
                AddHandler timer.Tick, AddressOf Sorveglia
                timer.Start()
                pronto.Set()
                Application.Run()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        pronto.Wait()
        Return True
    End Function

    ''' <summary>Runs the action on the forms' thread; its exception is thrown here.</summary>
    Public Shared Sub Esegui(azione As Action)
        Leggi(Function()
                  azione()
                  Return True
              End Function)
    End Sub

    Public Shared Function Leggi(Of T)(funzione As Func(Of T)) As T
        If Not avviata.Value Then Return Nothing
        Dim risultato As T = Nothing
        Dim errore As Exception = Nothing
        host.Invoke(New MethodInvoker(
            Sub()
                Try
                    risultato = funzione()
                Catch ex As Exception
                    errore = ex
                End Try
            End Sub))
        If errore IsNot Nothing Then Throw New TargetInvocationException(errore.Message, errore)
        Return risultato
    End Function

    ''' <summary>Waits, with the message loop running, until the condition holds.</summary>
    Public Shared Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 30)
        Dim fine As Date = Date.Now.AddSeconds(secondi)
        Do Until Leggi(condizione)
            If Date.Now > fine Then Throw New TimeoutException("Condizione non raggiunta")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>The first window of type T that opens from now on is handed to the action.</summary>
    Public Shared Sub Quando(Of T As Form)(azione As Action(Of T))
        Quando(GetType(T), Sub(f) azione(DirectCast(f, T)))
    End Sub

    Public Shared Sub Quando(tipo As Type, azione As Action(Of Form))
        SyncLock gestori
            gestori.Add(Function(f As Form)
                            If Not tipo.IsInstanceOfType(f) OrElse Not f.Visible Then Return False
                            azione(f)
                            Return True
                        End Function)
        End SyncLock
    End Sub

    ''' <summary>The open forms of type T (the forms' thread only).</summary>
    Public Shared Function Aperte(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>
    ''' Closes every window the test left open (the forms' thread only). An MDI parent is
    ''' disposed instead: FrmGestione ends the whole program when it is closed.
    ''' </summary>
    Public Shared Sub ChiudiTutto()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f Is host OrElse f.MdiParent IsNot Nothing Then Continue For
            If f.IsMdiContainer Then f.Dispose() Else f.Close()
        Next
        SyncLock gestori
            gestori.Clear()
        End SyncLock
        Messaggi.Clear()
    End Sub

    Private Shared Sub Sorveglia(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().FullName.Contains("MessageBox") Then
                Dim testo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messaggi.Add(CStr(testo.GetValue(f)))
                f.Close()
                Continue For
            End If
            SyncLock gestori
                For Each g In gestori.ToList()
                    If g(f) Then gestori.Remove(g) : Exit For
                Next
            End SyncLock
        Next
    End Sub

End Class
