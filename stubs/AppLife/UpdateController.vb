' Stand-in for the AppLife Update client (Kjs.AppLife.Update.Controller). The update service
' can't be had here: UpdateInteractive only tries UpdateLocation and tells the user that no
' update could be found there. No update is ever downloaded or applied.
Imports System.ComponentModel
Imports System.Net
Imports System.Windows.Forms

Namespace Kjs.AppLife.Update.Controller

    Public Enum ErrorDisplayLevel
        ShowExceptionMessage
    End Enum

    Public Class UpdateController
        Inherits Component

        Public Property ApplicationId As Guid
        Public Property BypassProxyOnLocal As Boolean
        Public Property PublicKeyToken As String
        Public Property UpdateLocation As String
        Public Property UseHostAssemblyVersion As Boolean

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Function UpdateInteractive(owner As IWin32Window, errorDisplay As ErrorDisplayLevel) As Boolean
            Dim message As String = "No update could be found at " & UpdateLocation & "."
            Try
                Dim request As WebRequest = WebRequest.Create(UpdateLocation)
                request.Timeout = 5000
                request.GetResponse().Close()
            Catch ex As Exception
                If errorDisplay = ErrorDisplayLevel.ShowExceptionMessage Then message &= Environment.NewLine & ex.Message
            End Try
            MessageBox.Show(owner, message, "Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Function
    End Class

End Namespace
