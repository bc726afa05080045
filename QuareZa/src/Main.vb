' Starts the application by setting the active language, then requiring configuration before
' showing the login form.
Imports QuareZa.Xml
Imports QuareZa.Tabelle
Imports QuareZa.Utility

Public Class Main

    ''' <summary>
    ''' The main entry point for the application.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Try

            Globals.m_LinguaAttiva = Globals.LinguaAttiva

            If Not System.IO.File.Exists(Globals.FileConfigurazione) Then
                Dim FrmConfig As New FrmConfig
                ' If the dialog is closed with any result other than OK, Main returns without
                ' running a form, and the application ends.
                If FrmConfig.ShowDialog() = DialogResult.OK Then
                    Application.Run(New FrmLogin())
                End If
            Else
                Application.Run(New FrmLogin())
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub 'Main


End Class
