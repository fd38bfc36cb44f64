' Stand-in for the Windows management service (WMI), which this machine lacks. It keeps one
' in-memory table of this machine's shares, empty at start, for as long as the program runs.
Public Module Wmi
    Friend ReadOnly Shares As New List(Of Win32Share)

    ' Takes precedence over Interaction.GetObject for callers that import Microsoft.VisualBasic.
    Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
        Dim moniker = Regex.Match(If(PathName, ""), "^winmgmts:(\{[^}]*\}!)?[\\/]{2}([^\\/]+)[\\/]root[\\/]cimv2$", RegexOptions.IgnoreCase)
        If Not moniker.Success Then Return Interaction.GetObject(PathName, [Class])
        Dim computer = moniker.Groups(2).Value
        If computer = "." OrElse String.Equals(computer, "localhost", StringComparison.OrdinalIgnoreCase) _
            OrElse String.Equals(computer, Environment.MachineName, StringComparison.OrdinalIgnoreCase) Then
            Return New WmiService
        End If
        Throw New COMException("The RPC server is unavailable. (Exception from HRESULT: 0x800706BA)", &H800706BA)
    End Function

    Friend Function FindShares(name As String) As List(Of Win32Share)
        Return Shares.FindAll(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
    End Function

    ' Return values as Win32_Share.Create documents them.
    Friend Function CreateShare(name As String, path As String, description As String) As UInteger
        If String.IsNullOrEmpty(name) Then Return 9
        If FindShares(name).Count > 0 Then Return 22
        If Not Directory.Exists(path) Then Return 24
        Shares.Add(New Win32Share With {.Name = name, .Path = path, .Description = description})
        Return 0
    End Function
End Module

Public Class WmiService
    ''' <summary>
    ''' className is ignored, so every call copies the whole share table, whereas WMI returns the
    ''' instances of whichever class is named.
    ''' </summary>
    Public Function InstancesOf(className As String) As List(Of Win32Share)
        Return New List(Of Win32Share)(Shares)
    End Function

    ' Understands SELECT * FROM Win32_Share WHERE Name = '...', with \' and \\ escaped.
    Public Function ExecQuery(query As String) As List(Of Win32Share)
        Dim where = Regex.Match(query, "^SELECT \* FROM Win32_Share WHERE Name = '((?:[^'\\]|\\.)*)'$", RegexOptions.IgnoreCase)
        If Not where.Success Then Throw New COMException("Invalid query", &H80041017)
        Return FindShares(Regex.Replace(where.Groups(1).Value, "\\(.)", "$1"))
    End Function
End Class

Public Class Win32Share
    Public Property Name As String
    Public Property Path As String
    Public Property Description As String

    Public Sub Delete()
        Shares.Remove(Me)
    End Sub
End Class

Namespace System.Management
    Public Class PropertyData
        Public Property Value As Object
    End Class

    Public Class ManagementBaseObject
        Public ReadOnly Property Properties As New Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ParamArray names As String())
            For Each name In names
                Properties(name) = New PropertyData
            Next
        End Sub

        Default Public Property Item(propertyName As String) As Object
            Get
                Return Properties(propertyName).Value
            End Get
            Set(value As Object)
                Properties(propertyName).Value = value
            End Set
        End Property
    End Class

    ' Serves Win32_Share on this machine, whose only method here is Create.
    Public Class ManagementClass
        Public Sub New(path As String)
        End Sub

        Public Function GetMethodParameters(methodName As String) As ManagementBaseObject
            Return New ManagementBaseObject("Access", "Description", "MaximumAllowed", "Name", "Password", "Path", "Type")
        End Function

        ''' <summary>
        ''' methodName and options are ignored and Create always runs, while WMI dispatches on the
        ''' method name; Access, MaximumAllowed, Password and Type are never read from the input.
        ''' </summary>
        Public Function InvokeMethod(methodName As String, inParameters As ManagementBaseObject, options As Object) As ManagementBaseObject
            Dim result As New ManagementBaseObject("ReturnValue")
            result("ReturnValue") = CreateShare(inParameters("Name"), inParameters("Path"), inParameters("Description"))
            Return result
        End Function
    End Class
End Namespace
