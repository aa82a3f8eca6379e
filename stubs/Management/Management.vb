' Stand-in for WMI (System.Management), which Mono does not implement. It holds only the members
' Destiny calls, and it finds no processor and no disk: every query gives an empty collection.
Namespace System.Management

    Public Class ManagementClass
        Public Sub New(path As String)
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection()
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Public Sub New(queryString As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection()
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits Collections.ObjectModel.Collection(Of ManagementObject)
    End Class

    Public Class PropertyData
        Public Property Value As Object
    End Class

    Public Class ManagementObject
        Private ReadOnly Values As New Collections.Generic.Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Properties(name As String) As PropertyData
            Get
                Return Values(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Values(name).Value
            End Get
        End Property
    End Class
End Namespace
