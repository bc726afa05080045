' Stand-in for the Windows WMI host behind System.Management, which Mono does not implement.
' It answers, from this machine, the two classes the viewer asks for: Win32_ComputerSystem
' (Name) and Win32_Processor (NumberOfCores).
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(name As String, value As Object)
            properties(name) = value
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly queryString As String

        Public Sub New(query As String)
            queryString = query
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim wmiClass As String = Regex.Match(queryString, "\bfrom\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Select Case wmiClass.ToLowerInvariant()
                Case "win32_computersystem"
                    Return New List(Of ManagementObject) From {New ManagementObject("Name", Environment.MachineName)}
                Case "win32_processor"
                    ' Environment.ProcessorCount counts logical processors and goes into a single
                    ' object, whereas WMI returns one Win32_Processor per physical processor with
                    ' only its physical cores.
                    Return New List(Of ManagementObject) From {New ManagementObject("NumberOfCores", Environment.ProcessorCount)}
                Case Else
                    Throw New NotSupportedException("WMI class not available here: " & wmiClass)
            End Select
        End Function
    End Class

End Namespace
