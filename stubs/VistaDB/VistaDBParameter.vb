' Stand-in for the VistaDB library (not served by any registry here): only the parameter type
' and the type enumeration that the viewer hands to ClientPipe.

Namespace VistaDB
    Public Enum VistaDBType
        NVarChar
    End Enum
End Namespace

Namespace VistaDB.Provider
    Public Class VistaDBParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property VistaDBType As VistaDB.VistaDBType = VistaDB.VistaDBType.NVarChar

        Public Sub New(parameterName As String, type As VistaDB.VistaDBType)
            Me.ParameterName = parameterName
            VistaDBType = type
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub
    End Class
End Namespace
