Imports System
Imports System.IO
Imports System.Xml

#Region "CLASSE DI GESTIONE DEI DATI DI TRADUZIONE"

''' <summary>
''' Gestisce la memorizzazione dei dati utilizzati per la traduzione
''' </summary>
Public Class TranslateManager

    Private m_CreaBackup As Boolean
    Private m_Cripta As Boolean
    Private m_FileName As String
    ''' <summary>
    ''' The file is read once, in the constructor. Later changes to the file on disk are not
    ''' seen by this instance.
    ''' </summary>
    Private xmldoc As XmlDocument

    Private Const ConfigSectionName As String = "translate"
    Private Const ValueAttributeName As String = "valore"

#Region "Costruttore"
    ''' <summary>
    ''' If the file is missing, it is created with its folder and an empty "translate" root.
    ''' Otherwise it is loaded, and malformed XML throws here.
    ''' </summary>
    Public Sub New(ByVal FileName As String, ByVal CreaBackup As Boolean)
        m_FileName = FileName
        m_CreaBackup = CreaBackup

        xmldoc = New XmlDocument()

        Dim f As FileInfo = New FileInfo(FileName)
        If Not f.Exists Then

            If Not f.Directory.Exists Then
                f.Directory.Create()
            End If

            xmldoc.AppendChild(xmldoc.CreateXmlDeclaration("1.0", "utf-8", ""))
            xmldoc.AppendChild(xmldoc.CreateElement(ConfigSectionName))
            xmldoc.Save(m_FileName)

        Else

            xmldoc.Load(m_FileName)

        End If
    End Sub
#End Region

    ''' <summary>
    ''' Legge un valore dal file xml delle impostazioni di traduzione
    ''' </summary>
    ''' <param name="Chiave">Chiave del valore da leggere</param>
    ''' <returns>Dati letti</returns>
    Public Function LeggiValore(ByVal Chiave As String, ByVal lang As String) As String
        ' For example, <translate><Titolo it="Titolo" en="Title"/></translate> with
        ' LeggiValore("Titolo", "en") gives "Title".
        Dim Valore As String = String.Empty

        ' If the loaded file has no "translate" root, ndInfo is Nothing and the next call
        ' throws.
        Dim ndInfo As XmlElement = TrovaNodo(ConfigSectionName, xmldoc)
        Dim nd As XmlElement = TrovaNodo(Chiave, ndInfo)

        If nd IsNot Nothing Then
            ' A key with no attribute for lang, or a missing key, returns an empty string.
            Valore = nd.GetAttribute(lang)
        End If

        Return Valore
    End Function

    Private Sub CreaBackup()
        Try
            ' File.Copy will not overwrite, so any previous .bak is deleted first. File.Delete
            ' does nothing when the file is absent, and any error is ignored.
            Dim NomeFileBak As String = m_FileName + ".bak"
            File.Delete(NomeFileBak)
            File.Copy(m_FileName, NomeFileBak)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restituisce un nodo con un determinato nome
    ''' </summary>
    ''' <param name="NomeNodo">Nome del nodo da ricercare</param>
    ''' <param name="nd">Nodo dal quale partire nella ricerca</param>
    ''' <returns>Nodo trovato</returns>
    Private Function TrovaNodo(ByVal NomeNodo As String, ByVal nd As XmlNode) As XmlElement
        Dim xmlnd As XmlNode = Nothing

        ' Searches only direct children and returns the first whose name matches exactly, case
        ' and prefix included. Returns Nothing when none match.
        For Each xn As XmlNode In nd.ChildNodes
            If xn.Name = NomeNodo Then
                xmlnd = xn
                Exit For
            End If
        Next

        Return CType(xmlnd, XmlElement)
    End Function
End Class

#End Region
