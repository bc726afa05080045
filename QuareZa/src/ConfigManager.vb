Imports System.IO
Imports System.Xml

Public Class ConfigManager

    Private m_CreaBackup As Boolean
    Private m_Cripta As Boolean
    Private m_FileName As String
    ''' <summary>
    ''' Reads and saves go through this in-memory copy, loaded once by the constructor. The file is
    ''' rewritten from it on every save.
    ''' </summary>
    Private xmldoc As XmlDocument
    Private Const ConfigSectionName As String = "configuration"
    Private Const ValueAttributeName As String = "valore"
    ''' <summary>
    ''' The same Crypto instance serves both CriptaFile and DeCriptaFile, so text encrypted by one
    ''' can be decrypted by the other.
    ''' </summary>
    Dim cry As New Crypto("configmanager")

    Public Sub New(ByVal FileName As String, ByVal CreaBackup As Boolean)
        Me.New(FileName, CreaBackup, False)
    End Sub

    Public Sub New(ByVal FileName As String, ByVal CreaBackup As Boolean, ByVal CriptaConfig As Boolean)
        m_FileName = FileName
        m_CreaBackup = CreaBackup
        m_Cripta = CriptaConfig
        xmldoc = New XmlDocument()
        Dim fi As FileInfo = New FileInfo(FileName)

        ' For a new file, the folder is created along with a document holding only a declaration
        ' and an empty "configuration" root. With encryption on, both branches leave the file
        ' encrypted on disk.
        If fi.Exists = False Then
            If fi.Directory.Exists = False Then fi.Directory.Create()
            xmldoc.AppendChild(xmldoc.CreateXmlDeclaration("1.0", "utf-8", ""))
            xmldoc.AppendChild(xmldoc.CreateElement(ConfigSectionName))
            xmldoc.Save(m_FileName)
        Else
            ' The file is kept encrypted between calls, so it is decrypted in place before Load
            ' parses it as XML.
            If m_Cripta = True Then DeCriptaFile(m_FileName)
            xmldoc.Load(m_FileName)
        End If
        If m_Cripta = True Then
            CriptaFile(m_FileName)
        End If
    End Sub

    Public Function LeggiValoreConfig(ByVal Chiave As String) As String
        Dim Valore As String = String.Empty
        ' The file is decrypted and then encrypted again, but the value itself comes from xmldoc.
        ' Changes made to the file after construction are therefore not seen here.
        If m_Cripta = True Then DeCriptaFile(m_FileName)
        Dim Conf As XmlElement = TrovaNodo(ConfigSectionName, xmldoc)
        Dim key As XmlElement = TrovaNodo(Chiave, Conf)
        ' Keys are direct children of the root, each holding its value in the "valore" attribute.
        ' For example, <porta valore="80"/> returns "80". A missing key returns an empty string.
        If (key IsNot Nothing) Then Valore = key.Attributes(ValueAttributeName).Value
        If m_Cripta = True Then CriptaFile(m_FileName)
        Return Valore
    End Function

    Public Sub SalvaConfig(ByVal Chiave As String, ByVal Valore As String)
        Dim cnf As XmlElement = TrovaNodo(ConfigSectionName, xmldoc)
        Dim key As XmlElement = TrovaNodo(Chiave, cnf)
        ' A new key gets its own element under the root, and an existing key has its attribute
        ' overwritten.
        If (key Is Nothing) Then
            key = xmldoc.CreateElement(Chiave)
            key.SetAttribute(ValueAttributeName, Valore)
            cnf.AppendChild(key)
        Else
            key.Attributes(ValueAttributeName).Value = Valore
        End If
        ' Creiamo un backup file
        If (m_CreaBackup = True) Then CreaBackup()
        ' Scriviamo lexml in un file
        xmldoc.Save(m_FileName)
        ' Save writes plain XML, so the file is encrypted again to keep it encrypted on disk.
        If m_Cripta = True Then CriptaFile(m_FileName)
    End Sub

    Private Sub CreaBackup()
        Try
            ' The copy is taken before the new save, so the .bak holds the previous settings,
            ' encrypted if encryption is on. Any error here is ignored, so the save goes ahead
            ' anyway.
            Dim name As String = m_FileName & ".bak"
            System.IO.File.Delete(name)
            System.IO.File.Copy(m_FileName, name)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only direct children are searched, by exact name. The first match wins, and Nothing is
    ''' returned when none is found.
    ''' </summary>
    Private Function TrovaNodo(ByVal NomeNodo As String, ByVal nd As XmlNode) As XmlElement
        Dim xe As XmlNode = Nothing
        For Each child As XmlNode In nd.ChildNodes
            If child.Name = NomeNodo Then
                xe = child
                Exit For
            End If
        Next
        Return xe
    End Function

    ''' <summary>
    ''' This replaces the whole file with encrypted text. Calls must alternate with DeCriptaFile,
    ''' because encrypting twice would leave text that one decryption cannot turn back into XML.
    ''' </summary>
    Public Sub CriptaFile(ByVal fn As String)
        Dim _clear As String = String.Empty
        Dim sr As StreamReader = New StreamReader(fn)
        _clear = sr.ReadToEnd
        sr.Close()
        sr.Dispose()
        Dim _data As String
        _data = cry.EncryptData(_clear)
        Dim sw As StreamWriter = New StreamWriter(fn)
        sw.Write(_data)
        sw.Close()
        sw.Dispose()
    End Sub

    Public Sub DeCriptaFile(ByVal fn As String)

        Dim _enc As String = String.Empty
        Dim sr As StreamReader = New StreamReader(fn)
        _enc = sr.ReadToEnd
        sr.Close()
        sr.Dispose()
        Dim _data As String = cry.DecryptData(_enc)
        Dim sw As StreamWriter = New StreamWriter(fn)
        sw.Write(_data)
        sw.Close()
        sw.Dispose()
    End Sub

End Class
