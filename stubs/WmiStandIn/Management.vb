' Stand-in for Windows' WMI (System.Management), which these machines do not have: Mono's
' ManagementObjectSearcher throws in its constructor. Only the members that Form1.Connection.vb calls are
' here. A query is answered with no WMI entries, so the serial ports show without descriptions.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Public Sub New(ByVal scope As String, ByVal queryString As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits System.Collections.Generic.List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Private ReadOnly Properties As New System.Collections.Generic.Dictionary(Of String, Object)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementException
        Inherits System.Exception
    End Class

End Namespace
